' Builds and previews batting/fielding and pitching record sheets for selected teams, single games
' or all players, using either the SBR015 report classes or the SBR915 ones depending on the
' ENGLISH flag. Each PrintReport_NN method creates its report objects and fetches a DataTable
' through one of the Get* helpers. It then walks every row, filling derived columns with further
' per-row lookups: tournament and team names, player names, game counts, positions, batting or
' throwing hand, ranks and sort keys. Sorted copies of the rows are merged into a fresh dsListWork
' dataset, bound with SetDataSource and shown modally in AbsReportPreview, after which the report
' objects are disposed. Every DAO is created in a Using block inside the method that calls it, so
' no connection or table is shared between calls. A method shows message E0042 and returns False
' when a required table comes back empty, and returns True once the preview closes.
Imports NCCommonLib
Imports NC.Fx.Utilities.Message
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Globalization
Imports CrystalDecisions.Shared

''' <summary>
''' Its only fields are the message provider and the dispose flag; each print call builds its own
''' report objects and dataset, so calls do not depend on one another or on their order.
''' </summary>
Public Class SBR015Service : Implements IDisposable

    ''' <summary>
    ''' メッセージ表示クラス
    ''' </summary>
    ''' <remarks></remarks>
    Private _MessageProvider As New MessageProvider


#Region "チーム全試合アクセスメソッド"

    ''' <summary>
    ''' TEAMマスタからデータを取得します
    ''' </summary>
    ''' <returns>TEAMマスタレコード一覧</returns>
    ''' <remarks></remarks>
    Friend Function GetTeam() As DataTable
        ' The DAO is disposed as the Using block exits, after FillAll's table has already been
        ' taken as the return value.
        Using dao As New Dao_TEAM
            Return dao.FillAll()
        End Using
    End Function
    ''' <summary>
    ''' 試合情報テーブル、TEAMマスタから取得します
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetGameInfoList() As DataTable
        ' Returns the game list joined to team data through FillAllJoinTeam_Teamcd, disposing the
        ' DAO on the way out.
        Using dao As New Dao_SHIAI_JYOHO
            Return dao.FillAllJoinTeam_Teamcd()
        End Using
    End Function
    ''' <summary>
    ''' 打撃・守備の記録(チーム全試合)レポートの印刷を行います
    ''' </summary>
    ''' <param name="TeamNo">選択したチーム全試合情報</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_01(ByVal TeamNo As ArrayList, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM As DataTable = Nothing
        ' The ENGLISH flag picks the SBR915 report class, otherwise SBR015; the same flag later
        ' switches tournament, team and player names to their English columns.
        If (ENGLISH = True) Then
            cr = New SBR915_01Report()
        Else
            cr = New SBR015_01Report()
        End If

        '打撃・守備情報取得（チーム別)
        tbl = GetDagekiSyubi_Team(TeamNo)
        ' No rows at all, even after stats and roster rows are combined, aborts with message
        ' E0042; the report is disposed here because the disposal after the preview is never
        ' reached.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        '大会名取得
        Dim strTaikai As String = GetTaikaimei()
        ' GetTaikaimei returns String.Empty when the tournament table has no rows, so past this
        ' check the table had at least one row, which the English branch relies on when it reads
        ' taikaiData.Rows(0).
        If String.IsNullOrEmpty(strTaikai.ToString) Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        Dim taikaiData As DataTable = GetTaikaimeiData()
        ' Numeric copy of the back number used as the last sort key: back numbers "2" and "10"
        ' then sort as 2, 10 instead of the text order "10", "2". Values outside the Int16 range
        ' cannot be stored in this column.
        tbl.Columns.Add("背番号数値", System.Type.GetType("System.Int16"))
        Dim teamCount As DataTable
        Dim personalCount As DataTable
        Dim positionList As DataTable
        Dim uchikata As DataTable
        ' Each row triggers its own lookups, each opening a new DAO: player, team game count,
        ' personal game count, positions and batting hand, plus a team query in English mode. Cost
        ' therefore grows linearly with the row count.
        For i As Integer = 0 To tbl.Rows.Count - 1
            ' The Japanese tournament name is written first and, in English mode, overwritten just
            ' below.
            tbl.Rows(i).Item("大会名") = strTaikai
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                ' English mode takes the tournament name from the English-notation column of the
                ' first tournament row.
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                ' Any exception from the team lookup is caught and ignored, so the row simply
                ' keeps whatever team name it held at that point.
                Try
                    Using dao As New Dao_TEAM
                        ' The team is looked up by the Japanese name stored in the row, not by
                        ' team number.
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            ' No matching team leaves a single full-width space as the name; Exit
                            ' Try leaves the block, and the Using still disposes the DAO.
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            ' The English team name is used only when it is non-empty; otherwise
                            ' the same full-width space placeholder is written.
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
            End If
            ' Player lookup by team number and back number; Integer.Parse on チーム番号 throws for
            ' non-numeric text. When no player row is found, the 氏名 value from the query is kept.
            Dim Senshu As DataTable = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                If (ENGLISH = True) Then
                    ' English names are built as first name, one space, last name; the Japanese
                    ' layout copies 選手名 instead.
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                Else
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("選手名").ToString
                End If
            End If
            ' The team's total goes into 登録試合数 as text; a team with no count row keeps the query's
            ' value.
            teamCount = GetGame_CountByTeam(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString))
            If teamCount IsNot Nothing AndAlso teamCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("登録試合数") = teamCount.Rows(0).Item("試合数計").ToString
            End If
            ' The player's own count uses the row's 区分 value as the kind argument and is written
            ' to 試合数計, not to 試合数.
            personalCount = GetGame_CountByTeam_AND_Personal(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("区分").ToString))
            If personalCount IsNot Nothing AndAlso personalCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("試合数計") = Integer.Parse(personalCount.Rows(0).Item("試合数").ToString)
            End If
            ' Reset first so the concatenation below starts from empty instead of from the query's
            ' value.
            tbl.Rows(i).Item("位置") = String.Empty
            positionList = getPosition(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If positionList IsNot Nothing AndAlso positionList.Rows.Count <> 0 Then
                For kaisu As Integer = 0 To positionList.Rows.Count - 1
                    ' Each position is appended after a space and the result is trimmed
                    ' afterwards. Position rows 1 and 7 give " 1", then " 1 7", then "1 7" after
                    ' Trim.
                    tbl.Rows(i).Item("位置") = tbl.Rows(i).Item("位置").ToString + " " + positionList.Rows(kaisu).Item("位置").ToString
                Next
                tbl.Rows(i).Item("位置") = Trim(tbl.Rows(i).Item("位置").ToString)
            End If
            ' Only the first row's 打方 is used; with no row the existing value stays.
            uchikata = GetUchikata(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If uchikata IsNot Nothing AndAlso uchikata.Rows.Count > 0 Then
                tbl.Rows(i).Item("打方") = uchikata.Rows(0).Item("打方").ToString
            End If
            ' Integer.Parse throws for a back number that is not plain integer text, which stops
            ' the whole report.
            tbl.Rows(i).Item("背番号数値") = Integer.Parse(tbl.Rows(i).Item("背番号").ToString)
        Next

        ' The DataView sorts without touching tbl; ToTable then materialises the rows in the order
        ' team number, 成績コード, numeric back number.
        Dim sortView As DataView = tbl.DefaultView
        sortView.Sort = "チーム番号,成績コード,背番号数値 ASC"

        ' Every report object in this class is printed in landscape.
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        ' The sorted copy fills the dataset's dtSBR013 table, and the whole dataset is then bound
        ' to the report.
        ws.dtSBR013.Merge(sortView.ToTable)
        cr.SetDataSource(ws)
        '帳票タイトル設定
        NCCommon.SetFormulaFieldsText(cr, "タイトル", "（チーム全試合）")
        ' The Finally disposes the report even if the preview throws; ShowDialog blocks until the
        ' user closes the preview, so disposal never happens while it is open.
        Try
            Using frm As New AbsReportPreview
                With frm
                    .Text = "打撃・守備の記録（チーム全試合）"
                    ' The preview form receives the report object itself together with its window
                    ' title and the file name it uses.
                    ._cr = cr
                    ._pdfFileName = "打撃・守備の記録（チーム全試合）"
                    .ShowDialog()
                End With
            End Using
        Finally
            cr.Dispose()
        End Try
        ' True means the preview was shown, whatever the user did in it.
        Return True

    End Function
    ''' <summary>
    ''' 投手の記録（チーム全試合)レポート印刷を行います
    ''' </summary>
    ''' <param name="teamNo">選択したチーム全試合の日程情報</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_02(ByRef teamNo As ArrayList, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM As DataTable = Nothing
        ' Same language switch as PrintReport_01, choosing the _02 report classes.
        If (ENGLISH = True) Then
            cr = New SBR915_02Report()
        Else
            cr = New SBR015_02Report()
        End If

        '透手情報取得（チーム別)
        tbl = GetTousyu_Kiroku_Team(teamNo)
        ' Empty pitching data aborts with E0042 before anything is shown.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        '規定投球イニング数(大会明細から取得)
        Dim taikaiData As DataTable = GetTaikaimeiData()

        Dim teamCount As DataTable
        '第is成績からデータを取得します
        Dim personalCount As DataTable
        Dim nagekata As DataTable
        ' Per pitcher this fills the team game total, the personal game count, the throwing hand
        ' and, in English mode, the English names.
        For i As Integer = 0 To tbl.Rows.Count - 1
            teamCount = GetGame_CountByTeam(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString))
            If teamCount IsNot Nothing AndAlso teamCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("登録試合数") = teamCount.Rows(0).Item("試合数計").ToString
            End If
            ' The kind argument is fixed at 2 here, whereas the batting reports take it from the
            ' row's 区分 column; the result goes to 試合数.
            personalCount = GetGame_CountByTeam_AND_Personal(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, 2)
            If personalCount IsNot Nothing AndAlso personalCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("試合数") = Integer.Parse(personalCount.Rows(0).Item("試合数").ToString)
            End If
            ' Only the first row's 投方 is used; a pitcher with no row keeps the query's value.
            nagekata = GetNagekata(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If nagekata IsNot Nothing AndAlso nagekata.Rows.Count > 0 Then
                tbl.Rows(i).Item("投方") = nagekata.Rows(0).Item("投方").ToString
            End If
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                ' In the Japanese layout 氏名 stays as the query returned it; only English mode
                ' replaces it.
                Dim Senshu As DataTable = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
                If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                End If
                ' Each row gets the English tournament name from the first tournament row.
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                ' Same team-name translation as in PrintReport_01, with any exception ignored.
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
            End If
        Next


        Dim sortView As DataView = tbl.DefaultView
        ' Rows are ordered by team number, then by the query's SORT背番号 column; no numeric
        ' back-number column is added for this report.
        sortView.Sort = "チーム番号 ASC,SORT背番号 ASC"

        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        ' Pitching rows fill the dataset's dtSBR011 table.
        ws.dtSBR011.Merge(sortView.ToTable)
        cr.SetDataSource(ws)
        '帳票タイトル設定
        NCCommon.SetFormulaFieldsText(cr, "タイトル", "（チーム全試合）")
        ' ShowDialog blocks until the preview closes, and the report is disposed after that.
        Using frm As New AbsReportPreview
            With frm
                .Text = "投手の記録（チーム全試合）"
                ._cr = cr
                ._pdfFileName = "投手の記録（チーム全試合）"
                .ShowDialog()
            End With
        End Using
        cr.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' 打撃・守備・投手の記録(チーム全試合）のレポート印刷を行います
    ''' </summary>
    ''' <param name="TeamNo">選択したチーム全試合日程情報</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_03(ByVal TeamNo As ArrayList, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim cr1 As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim cr2 As CrystalDecisions.CrystalReports.Engine.ReportClass
        ' Three report objects are created: the main _03 report and two SUB reports that receive
        ' the batting and pitching data, all in the language chosen by ENGLISH.
        If (ENGLISH = True) Then
            cr = New SBR915_03Report()
            cr1 = New SBR915_01SUBReport()
            cr2 = New SBR915_02SUBReport()
        Else
            cr = New SBR015_03Report()
            cr1 = New SBR015_01SUBReport()
            cr2 = New SBR015_02SUBReport()
        End If
        ' A single dataset carries all three tables (dtSBR013, dtSBR011, dtSBR015_03) and is bound
        ' to every report object.
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM As DataTable = Nothing

        '打撃・守備情報取得（チーム別)
        tbl = GetDagekiSyubi_Team(TeamNo)
        ' Each early exit disposes all three report objects, since none of these paths reaches the
        ' disposal after the preview.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            cr1.Dispose()
            cr2.Dispose()
            Return False
        End If
        '大会名取得
        Dim strTaikai As String = GetTaikaimei()
        If String.IsNullOrEmpty(strTaikai.ToString) Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            cr1.Dispose()
            cr2.Dispose()
            Return False
        End If
        Dim taikaiData As DataTable = GetTaikaimeiData()

        ' Numeric back number for sorting, as in PrintReport_01.
        tbl.Columns.Add("背番号数値", System.Type.GetType("System.Int16"))
        Dim teamCount As DataTable
        Dim personalCount As DataTable
        Dim Senshu As DataTable = Nothing
        Dim positionList As DataTable
        Dim uchikata As DataTable
        ' This is the batting pass of PrintReport_01, with the title written into each row.
        For i As Integer = 0 To tbl.Rows.Count - 1
            ' The title goes into a row column here, where PrintReport_01 sets a formula field
            ' instead.
            tbl.Rows(i).Item("タイトル") = "（チーム全試合）"
            tbl.Rows(i).Item("大会名") = strTaikai
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
            End If
            ' The player lookup happens after the English team translation; both use the same team
            ' number and back number pair.
            Senshu = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                If (ENGLISH = True) Then
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                Else
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("選手名").ToString
                End If
            End If
            teamCount = GetGame_CountByTeam(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString))
            If teamCount IsNot Nothing AndAlso teamCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("登録試合数") = teamCount.Rows(0).Item("試合数計").ToString
            End If
            personalCount = GetGame_CountByTeam_AND_Personal(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("区分").ToString))
            If personalCount IsNot Nothing AndAlso personalCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("試合数計") = Integer.Parse(personalCount.Rows(0).Item("試合数").ToString)
            End If
            tbl.Rows(i).Item("位置") = String.Empty
            positionList = getPosition(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If positionList IsNot Nothing AndAlso positionList.Rows.Count <> 0 Then
                For kaisu As Integer = 0 To positionList.Rows.Count - 1
                    tbl.Rows(i).Item("位置") = tbl.Rows(i).Item("位置").ToString + " " + positionList.Rows(kaisu).Item("位置").ToString
                Next
                tbl.Rows(i).Item("位置") = Trim(tbl.Rows(i).Item("位置").ToString)
            End If
            uchikata = GetUchikata(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If uchikata IsNot Nothing AndAlso uchikata.Rows.Count > 0 Then
                tbl.Rows(i).Item("打方") = uchikata.Rows(0).Item("打方").ToString
            End If
            tbl.Rows(i).Item("背番号数値") = Integer.Parse(tbl.Rows(i).Item("背番号").ToString)
        Next

        Dim sortView As DataView = tbl.DefaultView
        ' Same three sort keys as PrintReport_01, so the batting section matches that report's
        ' order.
        sortView.Sort = "チーム番号,成績コード,背番号数値 ASC"

        ' The batting rows are copied into dtSBR013 before tbl is replaced by the pitching query.
        ws.dtSBR013.Merge(sortView.ToTable)
        ' cr1 is bound now; it receives the same dataset instance that is filled further below.
        cr1.SetDataSource(ws)

        ' tbl is reused for the pitching rows; the batting rows were already copied into ws
        ' by the Merge above.
        tbl = GetTousyu_Kiroku_Team(TeamNo)
        ' An empty pitching result aborts the whole combined report, even though batting rows were
        ' found.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            cr1.Dispose()
            cr2.Dispose()
            Return False
        End If
        '透手情報取得（チーム別)
        Dim GameCount_And_Personal As DataTable
        '第is成績からデータを取得します
        Dim GameCount As DataTable
        Dim dt As DataTable
        Dim cs As DataTable
        ' Pitching pass: title column, team and personal game counts with kind 2, throwing hand,
        ' then the English names.
        For i As Integer = 0 To tbl.Rows.Count - 1
            tbl.Rows(i).Item("タイトル") = "（チーム全試合）"
            GameCount = GetGame_CountByTeam(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString))
            If GameCount IsNot Nothing AndAlso GameCount.Rows.Count <> 0 Then
                tbl.Rows(i).Item("登録試合数") = GameCount.Rows(0).Item("試合数計").ToString
            End If
            GameCount_And_Personal = GetGame_CountByTeam_AND_Personal(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, 2)
            If GameCount_And_Personal IsNot Nothing AndAlso GameCount_And_Personal.Rows.Count <> 0 Then
                tbl.Rows(i).Item("試合数") = Integer.Parse(GameCount_And_Personal.Rows(0).Item("試合数").ToString)
            End If
            dt = GetTeamOrder(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString()))
            ' Throwing hand from the all-games lookup, first row only.
            cs = GetNagekata(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If cs IsNot Nothing AndAlso cs.Rows.Count > 0 Then
                tbl.Rows(i).Item("投方") = cs.Rows(0).Item("投方").ToString
            End If
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                ' This English branch reuses taikaiData fetched before the batting pass.
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
            End If
            '*************************************
            '*     英語追加 End   　　　　　　　   *
            '*************************************
            If (ENGLISH = True) Then
                ' Player names are replaced only in English mode; the Japanese layout keeps the
                ' query's 氏名.
                Senshu = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
                If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                End If
            End If
        Next
        '投手の記録件数Up
        Dim sortView1 As DataView = tbl.DefaultView
        ' Sorted by SORT背番号 alone, without the team-number key used in PrintReport_02.
        sortView1.Sort = "SORT背番号 ASC"
        ' The sorted pitching rows go to dtSBR011, the table bound for cr2.
        ws.dtSBR011.Merge(sortView1.ToTable)
        cr2.SetDataSource(ws)

        cr1.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        cr2.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        ' dtSBR015_03 receives tbl directly, so it holds the pitching rows in the query's order
        ' rather than the sorted copy.
        ws.dtSBR015_03.Merge(tbl)
        ' The main report is bound last, after all three tables have been filled.
        cr.SetDataSource(ws)

        Using frm As New AbsReportPreview
            With frm
                .Text = "打撃・守備・投手の記録（チーム全試合）"
                ' Only cr is handed to the preview; cr1 and cr2 stay alive until it closes and are
                ' disposed with it.
                ._cr = cr
                ._pdfFileName = "打撃・守備・投手の記録（チーム全試合）"
                .ShowDialog()
            End With
        End Using
        cr.Dispose()
        cr1.Dispose()
        cr2.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' 打撃・守備の記録(１試合)レポート印刷を行います
    ''' </summary>
    ''' <param name="TeamNo">選択したチーム全試合情報</param>
    ''' <param name="gameNo">選択した試合番号</param>
    ''' <param name="gameDay">選択した試合番号の年月日</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_04(ByVal TeamNo As ArrayList, ByVal gameNo As Integer, ByVal gameDay As String, ByVal teamNo_GameNo As ArrayList, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM As DataTable = Nothing
        ' Same language switch, choosing the _04 report classes.
        If (ENGLISH = True) Then
            cr = New SBR915_04Report()
        Else
            cr = New SBR015_04Report()
        End If

        '打撃・守備情報取得（チーム別)
        tbl = GetDagekiSyubi_Game(TeamNo, gameNo, teamNo_GameNo)
        ' Empty single-game batting data aborts with E0042.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        '大会名取得
        Dim strTaikai As String = GetTaikaimei()
        If String.IsNullOrEmpty(strTaikai.ToString) Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        Dim taikaiData As DataTable = GetTaikaimeiData()
        Dim Senshu As DataTable = Nothing
        Dim gd As DataTable
        ' Per row this fills the tournament name, game date, English names, player name,
        ' batting-order code, and the per-game positions and batting hand.
        For i As Integer = 0 To tbl.Rows.Count - 1
            tbl.Rows(i).Item("大会名") = strTaikai
            '試合日取得
            gd = GetGameDay(Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            ' A row whose game number has no game-information row aborts the whole report; the
            ' code below reads gd.Rows(0) for both the date and the first-batting team.
            If gd.Rows.Count = 0 Then
                Me._MessageProvider("E0042").Show()
                cr.Dispose()
                Return False
            Else
                ' The gameDay argument is overwritten for each row from the looked-up game, so
                ' rows from different games each get their own date.
                gameDay = gd.Rows(0).Item("試合日").ToString
            End If
            ' The stored date text is written as is; English mode reformats it below.
            tbl.Rows(i).Item("試合日") = gameDay.ToString
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                ' Same team-name translation as in PrintReport_01, with any exception ignored.
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
                ' Reformats the date for the English layout by deleting slashes and parsing
                ' exactly eight digits as yyyyMMdd, so a text of form yyyy/MM/dd becomes
                ' MM/dd/yyyy. Any other shape fails to parse, and the stored text stays.
                Try
                    Dim _day As DateTime
                    _day = DateTime.ParseExact(gameDay.ToString.Replace("/", ""), "yyyyMMdd", CultureInfo.InvariantCulture)
                    tbl.Rows(i).Item("試合日") = _day.ToString("MM/dd/yyyy")
                Catch ex As Exception
                End Try

            End If
            '選手名取得
            Senshu = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                If (ENGLISH = True) Then
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                Else
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("選手名").ToString
                End If
            End If

            ' Rows of the team stored as 先攻チーム番号 get 成績コード "0" and the other team gets "1". In the
            ' sort below, the first-batting team's rows therefore come first within each game.
            If tbl.Rows(i).Item("チーム番号").ToString = gd.Rows(0).Item("先攻チーム番号").ToString Then
                tbl.Rows(i).Item("成績コード") = "0"
            Else
                tbl.Rows(i).Item("成績コード") = "1"
            End If
            ' Reset so only this game's positions are joined below.
            tbl.Rows(i).Item("位置") = String.Empty
            ' Positions for this game only, joined with spaces and trimmed the same way as the
            ' all-games positions.
            Dim dtPosition As DataTable = getPosition_And_GameNo(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If dtPosition IsNot Nothing AndAlso dtPosition.Rows.Count <> 0 Then
                For kaisu As Integer = 0 To dtPosition.Rows.Count - 1
                    tbl.Rows(i).Item("位置") = tbl.Rows(i).Item("位置").ToString + " " + dtPosition.Rows(kaisu).Item("位置").ToString
                Next
                tbl.Rows(i).Item("位置") = Trim(tbl.Rows(i).Item("位置").ToString)
            End If
            ' Batting hand for this game only: kind 1 with the row's game number.
            Dim dt As DataTable = GetUchikata_And_GameNo(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                tbl.Rows(i).Item("打方") = dt.Rows(0).Item("打方").ToString
            End If
        Next

        Dim sortView As DataView = tbl.DefaultView
        ' Rows are ordered by game number, then 成績コード, then the query's SORT_ORDER.
        sortView.Sort = "試合番号,成績コード ASC,SORT_ORDER ASC"

        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        ' Single-game batting rows fill dtSBR015_04.
        ws.dtSBR015_04.Merge(sortView.ToTable)
        cr.SetDataSource(ws)
        ' The title formula receives the single-game label.
        NCCommon.SetFormulaFieldsText(cr, "タイトル", "（１試合）")
        Using frm As New AbsReportPreview
            With frm
                .Text = "打撃・守備の記録（１試合）"
                ._cr = cr
                ._pdfFileName = "打撃・守備の記録（１試合）"
                .ShowDialog()
            End With
        End Using
        cr.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' 投手の記録(1試合)レポート印刷を行います
    ''' </summary>
    ''' <param name="TeamNo">チーム番号</param>
    ''' <param name="gameNo">試合番号</param>
    ''' <param name="gameDay">試合日</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_05(ByRef teamNo As ArrayList, ByVal gameNo As Integer, ByVal gameDay As String, ByVal teamNo_GameNo As ArrayList, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM As DataTable = Nothing
        ' Same language switch, choosing the _05 report classes.
        If (ENGLISH = True) Then
            cr = New SBR915_05Report()
        Else
            cr = New SBR015_05Report()
        End If

        '透手情報取得（チーム別)
        tbl = GetTousyu_Kiroku_Game(teamNo, gameNo, teamNo_GameNo)
        ' Empty single-game pitching data aborts with E0042.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        ' taikaiData is read only in English mode here; in the Japanese layout this method writes
        ' no tournament name.
        Dim taikaiData As DataTable = GetTaikaimeiData()
        ' Created as a String column because this method writes 成績コード for every pitching row
        ' below.
        tbl.Columns.Add("成績コード")
        Dim cs As DataTable
        Dim gd As DataTable
        Dim _Senshu As DataTable = Nothing
        For i As Integer = 0 To tbl.Rows.Count - 1
            '試合日取得
            gd = GetGameDay(Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            ' Same abort as PrintReport_04 when the row's game has no game-information row.
            If gd.Rows.Count = 0 Then
                Me._MessageProvider("E0042").Show()
                cr.Dispose()
                Return False
            Else
                gameDay = gd.Rows(0).Item("試合日").ToString
            End If
            tbl.Rows(i).Item("試合日") = gameDay.ToString
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
                ' Same yyyy/MM/dd to MM/dd/yyyy conversion as PrintReport_04; a failed parse keeps
                ' the stored text.
                Try
                    Dim _day As DateTime
                    _day = DateTime.ParseExact(gameDay.ToString.Replace("/", ""), "yyyyMMdd", CultureInfo.InvariantCulture)
                    tbl.Rows(i).Item("試合日") = _day.ToString("MM/dd/yyyy")
                Catch ex As Exception
                End Try

            End If

            ' Same batting-order code: "0" for the 先攻チーム番号 team and "1" for the other.
            If tbl.Rows(i).Item("チーム番号").ToString = gd.Rows(0).Item("先攻チーム番号").ToString Then
                tbl.Rows(i).Item("成績コード") = "0"
            Else
                tbl.Rows(i).Item("成績コード") = "1"
            End If
            ' Throwing hand for this game: kind 2 with the row's game number.
            cs = GetNagekata_And_GameNo(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If cs IsNot Nothing AndAlso cs.Rows.Count > 0 Then
                tbl.Rows(i).Item("投方") = cs.Rows(0).Item("投方").ToString
            End If
            ' Only English mode replaces the pitcher's name.
            If (ENGLISH = True) Then
                _Senshu = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
                If _Senshu IsNot Nothing AndAlso _Senshu.Rows.Count <> 0 Then
                    tbl.Rows(i).Item("氏名") = _Senshu.Rows(0).Item("FirstName").ToString + " " + _Senshu.Rows(0).Item("LastName").ToString
                End If
            End If
        Next
        Dim sortView1 As DataView = tbl.DefaultView
        ' Same order as the single-game batting report: game, 成績コード, SORT_ORDER.
        sortView1.Sort = "試合番号,成績コード ASC,SORT_ORDER ASC"


        ' Single-game pitching rows fill dtSBR015_05.
        ws.dtSBR015_05.Merge(sortView1.ToTable)
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        cr.SetDataSource(ws)

        NCCommon.SetFormulaFieldsText(cr, "タイトル", "（１試合）")
        Using frm As New AbsReportPreview
            With frm
                .Text = "投手の記録（１試合）"
                ._cr = cr
                ._pdfFileName = "投手の記録（１試合）"
                .ShowDialog()
            End With
        End Using
        cr.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' 打撃・守備・投手の記録(１試合)レポート印刷を行います
    ''' </summary>
    ''' <param name="TeamNo">選択した１試合情報</param>
    ''' <param name="gameNo">試合番号</param>
    ''' <param name="gameDay">選択した試合の年月日</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_06(ByVal TeamNo As ArrayList, ByVal gameNo As Integer, ByVal gameDay As String, ByVal teamNo_GameNo As ArrayList, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim cr1 As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim cr2 As CrystalDecisions.CrystalReports.Engine.ReportClass
        ' Combined single-game report: the main _06 report plus the _04 and _05 SUB reports.
        If (ENGLISH = True) Then
            cr = New SBR915_06Report()
            cr1 = New SBR915_04SUBReport()
            cr2 = New SBR915_05SUBReport()
        Else
            cr = New SBR015_06Report()
            cr1 = New SBR015_04SUBReport()
            cr2 = New SBR015_05SUBReport()
        End If
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM As DataTable = Nothing

        '打撃・守備情報取得（チーム別)
        tbl = GetDagekiSyubi_Game(TeamNo, gameNo, teamNo_GameNo)
        ' An empty batting result aborts before the pitching query runs, disposing all three
        ' report objects.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            cr1.Dispose()
            cr2.Dispose()
            Return False
        End If
        '大会名取得
        Dim strTaikai As String = GetTaikaimei()

        If String.IsNullOrEmpty(strTaikai.ToString) Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            cr1.Dispose()
            cr2.Dispose()
            Return False
        End If
        Dim taikaiData As DataTable = GetTaikaimeiData()
        Dim cs As DataTable
        Dim Senshu As DataTable = Nothing
        Dim gd As DataTable
        For i As Integer = 0 To tbl.Rows.Count - 1
            ' Title stored per row as the single-game label.
            tbl.Rows(i).Item("タイトル") = "（１試合）"
            '試合日取得
            gd = GetGameDay(Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            ' A missing game row aborts here as in PrintReport_04, disposing all three report
            ' objects.
            If gd.Rows.Count = 0 Then
                Me._MessageProvider("E0042").Show()
                cr.Dispose()
                cr1.Dispose()
                cr2.Dispose()
                Return False
            Else
                gameDay = gd.Rows(0).Item("試合日").ToString
            End If
            tbl.Rows(i).Item("大会名") = strTaikai
            tbl.Rows(i).Item("試合日") = gameDay.ToString
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
                Try
                    Dim _day As DateTime
                    ' Same date reformat as PrintReport_04; a failed parse keeps the stored text.
                    _day = DateTime.ParseExact(gameDay.ToString.Replace("/", ""), "yyyyMMdd", CultureInfo.InvariantCulture)
                    tbl.Rows(i).Item("試合日") = _day.ToString("MM/dd/yyyy")
                Catch ex As Exception
                End Try
            End If
            '選手名取得
            Senshu = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
            If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                If (ENGLISH = True) Then
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                Else
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("選手名").ToString
                End If

            End If
            ' Batting-order code from the game's first-batting team, used as the second sort key.
            If tbl.Rows(i).Item("チーム番号").ToString = gd.Rows(0).Item("先攻チーム番号").ToString Then
                tbl.Rows(i).Item("成績コード") = "0"
            Else
                tbl.Rows(i).Item("成績コード") = "1"
            End If
            tbl.Rows(i).Item("位置") = String.Empty
            Dim dtPosition As DataTable = getPosition_And_GameNo(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If dtPosition IsNot Nothing AndAlso dtPosition.Rows.Count <> 0 Then
                For kaisu As Integer = 0 To dtPosition.Rows.Count - 1
                    tbl.Rows(i).Item("位置") = tbl.Rows(i).Item("位置").ToString + " " + dtPosition.Rows(kaisu).Item("位置").ToString
                Next
                tbl.Rows(i).Item("位置") = Trim(tbl.Rows(i).Item("位置").ToString)
            End If
            Dim dt As DataTable = GetUchikata_And_GameNo(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                tbl.Rows(i).Item("打方") = dt.Rows(0).Item("打方").ToString
            End If
        Next
        Dim sortView As DataView = tbl.DefaultView
        ' Same order as PrintReport_04.
        sortView.Sort = "試合番号,成績コード ASC,SORT_ORDER ASC"
        ' Batting rows are copied into dtSBR015_04 before tbl is replaced.
        ws.dtSBR015_04.Merge(sortView.ToTable)
        cr1.SetDataSource(ws)


        ' tbl now holds the pitching rows; the batting table already lives in ws.
        tbl = GetTousyu_Kiroku_Game(TeamNo, gameNo, teamNo_GameNo)
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            cr1.Dispose()
            cr2.Dispose()
            Return False
        End If
        ' The pitching pass repeats the game-date lookup per row, so a missing game row still
        ' aborts the report at this stage.
        For i As Integer = 0 To tbl.Rows.Count - 1
            tbl.Rows(i).Item("タイトル") = "（１試合）"
            '試合日取得
            gd = GetGameDay(Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If gd.Rows.Count = 0 Then
                Me._MessageProvider("E0042").Show()
                cr.Dispose()
                cr1.Dispose()
                cr2.Dispose()
                Return False
            Else
                gameDay = gd.Rows(0).Item("試合日").ToString
            End If
            tbl.Rows(i).Item("試合日") = gameDay.ToString
            ' Throwing hand for this game only, first row used.
            cs = GetNagekata_And_GameNo(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString, Integer.Parse(tbl.Rows(i).Item("試合番号").ToString))
            If cs IsNot Nothing AndAlso cs.Rows.Count > 0 Then
                tbl.Rows(i).Item("投方") = cs.Rows(0).Item("投方").ToString
            End If
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                tbl.Rows(i).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                Try
                    Using dao As New Dao_TEAM
                        _TEAM = dao.FillByTeamNM(tbl.Rows(i).Item("チーム名").ToString)
                        If _TEAM Is Nothing OrElse _TEAM.Rows.Count = 0 Then
                            tbl.Rows(i).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(i).Item("チーム名") = _TEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(i).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
                Try
                    Dim _day As DateTime
                    _day = DateTime.ParseExact(gameDay.ToString.Replace("/", ""), "yyyyMMdd", CultureInfo.InvariantCulture)
                    tbl.Rows(i).Item("試合日") = _day.ToString("MM/dd/yyyy")
                Catch ex As Exception
                End Try

            End If
            '選手名取得
            If (ENGLISH = True) Then
                Senshu = GetSensyu(Integer.Parse(tbl.Rows(i).Item("チーム番号").ToString), tbl.Rows(i).Item("背番号").ToString)
                If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                    tbl.Rows(i).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                End If
            End If
        Next

        Dim sortView1 As DataView = tbl.DefaultView
        ' Sorted by SORT_ORDER alone; this pass neither adds nor sorts on 成績コード.
        sortView1.Sort = "SORT_ORDER ASC"
        ' Sorted pitching rows fill dtSBR015_05 for cr2.
        ws.dtSBR015_05.Merge(sortView1.ToTable)
        cr2.SetDataSource(ws)
        cr1.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        cr2.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        ' dtSBR015_06 receives tbl in query order.
        ws.dtSBR015_06.Merge(tbl)
        cr.SetDataSource(ws)
        Using frm As New AbsReportPreview
            With frm
                .Text = "打撃・守備･投手の記録（１試合）"
                ._cr = cr
                ._pdfFileName = "打撃・守備･投手の記録（１試合）"
                .ShowDialog()
            End With
        End Using
        ' All three report objects are disposed only after the preview closes.
        cr.Dispose()
        cr1.Dispose()
        cr2.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' 打撃・守備の記録(全試合の個人成績)レポートの印刷を行います
    ''' </summary>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_07(ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim _TEAM2 As DataTable = Nothing
        If (ENGLISH = True) Then
            ' Same language switch, choosing the _07 report classes.
            cr = New SBR915_07Report()
        Else
            cr = New SBR015_07Report()
        End If

        '大会名取得
        Dim strTaikai As String = GetTaikaimei()
        ' A tournament row is needed both for the name and for the 規定打席 value read below.
        If String.IsNullOrEmpty(strTaikai.ToString) Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        Dim taikaiData As DataTable = GetTaikaimeiData()
        ' The freshly fetched tournament table is checked again before its first row is read.
        If taikaiData.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        '規定打席
        Dim KiteiDaseki As String = taikaiData.Rows(0).Item("規定打席").ToString()
        '打率データ取得
        Dim daekiRitu As DataTable = Getdageki_syubi_KOJIN(Integer.Parse(KiteiDaseki.ToString))
        ' Rank and numeric back-number columns are added before the sort, so ToTable copies them
        ' into tbl; all later writes go to that sorted copy, not to daekiRitu.
        daekiRitu.Columns.Add("成績順位", System.Type.GetType("System.Int16"))
        daekiRitu.Columns.Add("背番号数値", System.Type.GetType("System.Int16"))
        Dim sortView As DataView = daekiRitu.DefaultView
        ' Highest 打撃率 first, which the ranking loop depends on.
        sortView.Sort = "打撃率 DESC"
        tbl = sortView.ToTable
        '打率データがない場合終了する
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If
        ' Ritu holds the previous row's rate, i the rank being assigned, and j the 1-based
        ' position of the current row.
        Dim Ritu As Double = 0
        Dim i As Integer = 1
        Dim j As Integer = 1
        Dim Senshu As DataTable = Nothing
        Dim cs As DataTable
        Dim csc As DataTable
        Dim personalCount As DataTable
        For index As Integer = 0 To tbl.Rows.Count - 1
            ' Competition ranking: a new rate takes the row's position as its rank, and equal
            ' rates share a rank. Rates .400, .350, .350, .300 get ranks 1, 2, 2, 4. Ritu starts
            ' at 0, so a first row with rate 0 keeps the initial rank 1.
            If Ritu <> Double.Parse(tbl.Rows(index).Item("打撃率").ToString) Then
                i = j
                Ritu = Double.Parse(tbl.Rows(index).Item("打撃率").ToString)
            End If
            tbl.Rows(index).Item("成績順位") = i
            j = j + 1
            ' Numeric back number for the tie-break sort, with the same Int16 range limit.
            tbl.Rows(index).Item("背番号数値") = Integer.Parse(tbl.Rows(index).Item("背番号").ToString)
            tbl.Rows(index).Item("大会名") = strTaikai
            ' The Japanese player name is written first; English mode overwrites it below from the
            ' same lookup.
            Senshu = GetSensyu(Integer.Parse(tbl.Rows(index).Item("チーム番号").ToString), tbl.Rows(index).Item("背番号").ToString)
            If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                tbl.Rows(index).Item("氏名") = Senshu.Rows(0).Item("選手名").ToString
            End If
            '*************************************
            '*     英語追加 　　　　　　　       *
            '*************************************
            If (ENGLISH = True) Then
                ' English tournament name from the first tournament row.
                tbl.Rows(index).Item("大会名") = taikaiData.Rows(0).Item("大会名英語表記").ToString
                If Senshu IsNot Nothing AndAlso Senshu.Rows.Count <> 0 Then
                    tbl.Rows(index).Item("氏名") = Senshu.Rows(0).Item("FirstName").ToString + " " + Senshu.Rows(0).Item("LastName").ToString
                End If
                ' Same team-name translation as the other reports, with any exception ignored.
                Try
                    Using dao As New Dao_TEAM
                        _TEAM2 = dao.FillByTeamNM(tbl.Rows(index).Item("チーム名").ToString)
                        If _TEAM2 Is Nothing OrElse _TEAM2.Rows.Count = 0 Then
                            tbl.Rows(index).Item("チーム名") = "　"
                            Exit Try
                        Else
                            If (String.IsNullOrEmpty(_TEAM2.Rows(0).Item("チーム名英語表記").ToString)) = False Then
                                tbl.Rows(index).Item("チーム名") = _TEAM2.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                tbl.Rows(index).Item("チーム名") = "　"
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
            End If

            ' Personal game count, with the row's 区分 as the kind argument.
            personalCount = GetGame_CountByTeam_AND_Personal(Integer.Parse(tbl.Rows(index).Item("チーム番号").ToString), tbl.Rows(index).Item("背番号").ToString, Integer.Parse(tbl.Rows(index).Item("区分").ToString))
            If personalCount IsNot Nothing AndAlso personalCount.Rows.Count <> 0 Then
                tbl.Rows(index).Item("試合数計") = Integer.Parse(personalCount.Rows(0).Item("試合数").ToString)
            End If
            ' Positions across all games, reset and then joined with spaces.
            tbl.Rows(index).Item("位置") = String.Empty
            cs = getPosition(Integer.Parse(tbl.Rows(index).Item("チーム番号").ToString), tbl.Rows(index).Item("背番号").ToString)
            If cs IsNot Nothing AndAlso cs.Rows.Count <> 0 Then
                For kaisu As Integer = 0 To cs.Rows.Count - 1
                    tbl.Rows(index).Item("位置") = tbl.Rows(index).Item("位置").ToString + " " + cs.Rows(kaisu).Item("位置").ToString
                Next
                tbl.Rows(index).Item("位置") = Trim(tbl.Rows(index).Item("位置").ToString)
            End If
            ' Batting hand across all games, first row only.
            csc = GetUchikata(Integer.Parse(tbl.Rows(index).Item("チーム番号").ToString), tbl.Rows(index).Item("背番号").ToString)
            If csc IsNot Nothing AndAlso csc.Rows.Count > 0 Then
                tbl.Rows(index).Item("打方") = csc.Rows(0).Item("打方").ToString
            End If
        Next
        Dim sortView1 As DataView = tbl.DefaultView

        ' Final order is rank, then team number, then numeric back number, so players with equal
        ' rank are grouped by team.
        sortView1.Sort = "成績順位 ASC,チーム番号 ASC,背番号数値 ASC"
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape

        ' Ranked rows fill dtSBR014.
        ws.dtSBR014.Merge(sortView1.ToTable)
        cr.SetDataSource(ws)
        ' The 規定打席 text from the tournament row is shown on the report through its formula field.
        NCCommon.SetFormulaFieldsText(cr, "規定打席", KiteiDaseki)
        Using frm As New AbsReportPreview
            With frm
                .Text = "打撃・守備の記録（全試合の個人成績）"
                ._cr = cr
                ._pdfFileName = "打撃・守備の記録（全試合の個人成績）"
                .ShowDialog()
            End With
        End Using
        cr.Dispose()
        Return True
    End Function
    ''' <summary>
    ''' 投手の記録(全選手の個人成績)レポートの印刷を行います
    ''' </summary>
    ''' <param name="kiteiTokyuInning">規定投球イニング数</param>
    ''' <returns>True:印刷処理を行う False:処理をキャンセル</returns>
    ''' <remarks></remarks>
    Friend Function PrintReport_08(ByVal kiteiTokyuInning As Integer, ByVal ENGLISH As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim ws As New dsListWork
        Dim tbl As DataTable = Nothing
        Dim personalCount As DataTable
        Dim csc As DataTable
        If (ENGLISH = True) Then
            ' Same language switch, choosing the _08 report classes.
            cr = New SBR915_08Report()
        Else
            cr = New SBR015_08Report()
        End If

        '透手情報取得（チーム別)
        Dim dt As DataTable = Gettousyu_KOJIN(kiteiTokyuInning, ENGLISH)
        ' Columns are added before the sort so the sorted copy carries them.
        dt.Columns.Add("成績順位", System.Type.GetType("System.Int16"))
        dt.Columns.Add("背番号数値", System.Type.GetType("System.Int16"))
        Dim sortView As DataView = dt.DefaultView
        ' Lowest 防御率 first, so rank 1 goes to the lowest value: 1.50, 1.50, 2.00 rank 1, 1, 3.
        sortView.Sort = "防御率 ASC"
        tbl = sortView.ToTable
        ' An empty result aborts with E0042; no tournament-name check is made for this report.
        If tbl.Rows.Count = 0 Then
            Me._MessageProvider("E0042").Show()
            cr.Dispose()
            Return False
        End If

        Dim Ritu As Double = 0
        Dim i As Integer = 1
        Dim j As Integer = 1
        ' No per-row name translation follows, because the English or Japanese choice is made in
        ' the query itself through Gettousyu_KOJIN.
        For index As Integer = 0 To tbl.Rows.Count - 1
            ' Same competition ranking as PrintReport_07, applied to the ascending order.
            If Ritu <> Double.Parse(tbl.Rows(index).Item("防御率").ToString) Then
                i = j
                Ritu = Double.Parse(tbl.Rows(index).Item("防御率").ToString)
            End If
            tbl.Rows(index).Item("成績順位") = i
            j = j + 1
            tbl.Rows(index).Item("背番号数値") = Integer.Parse(tbl.Rows(index).Item("背番号").ToString)
            ' Pitching game count with kind 2, written to 試合数.
            personalCount = GetGame_CountByTeam_AND_Personal(Integer.Parse(tbl.Rows(index).Item("チーム番号").ToString), tbl.Rows(index).Item("背番号").ToString, 2)
            If personalCount IsNot Nothing AndAlso personalCount.Rows.Count <> 0 Then
                tbl.Rows(index).Item("試合数") = Integer.Parse(personalCount.Rows(0).Item("試合数").ToString)
            End If
            ' Throwing hand across all games, first row only.
            csc = GetNagekata(Integer.Parse(tbl.Rows(index).Item("チーム番号").ToString), tbl.Rows(index).Item("背番号").ToString)
            If csc IsNot Nothing AndAlso csc.Rows.Count > 0 Then
                tbl.Rows(index).Item("投方") = csc.Rows(0).Item("投方").ToString
            End If
        Next
        Dim sortView1 As DataView = tbl.DefaultView
        ' Final order is rank, then team number, then numeric back number.
        sortView1.Sort = "成績順位 ASC,チーム番号 ASC,背番号数値 ASC"
        cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape

        ' Ranked pitching rows fill dtSBR012.
        ws.dtSBR012.Merge(sortView1.ToTable)
        cr.SetDataSource(ws)
        ' Shows the caller's inning threshold on the report; this method does not read it from the
        ' tournament table.
        NCCommon.SetFormulaFieldsText(cr, "規定投球イニング", kiteiTokyuInning.ToString)
        Using frm As New AbsReportPreview
            With frm
                .Text = "投手の記録（全選手の個人成績）"
                ._cr = cr
                ._pdfFileName = "投手の記録（全選手の個人成績）"
                .ShowDialog()
            End With
        End Using

        cr.Dispose()
        Return True

    End Function
    ''' <summary>
    ''' 大会名をデータベースから取得します
    ''' </summary>
    ''' <returns>大会名</returns>
    ''' <remarks></remarks>
    Private Function GetTaikaimei() As String
        ' Only the first tournament row is used; an empty table yields String.Empty, which the
        ' print methods treat as a reason to abort.
        Dim dt As DataTable = GetTaikaimeiData()
        If dt.Rows.Count = 0 Then
            Return String.Empty
        Else
            Return dt.Rows(0).Item("大会名").ToString
        End If
    End Function
    ''' <summary>
    ''' 大会明細マスタからデータを取得します
    ''' </summary>
    ''' <returns>大会名</returns>
    ''' <remarks></remarks>
    Friend Function GetTaikaimeiData() As DataTable
        ' Returns all tournament rows; callers read only Rows(0).
        Using dao As New Dao_TAIKAIMEI
            Return dao.FillAll()
        End Using
    End Function
    ''' <summary>
    ''' 試合日を取得します
    ''' </summary>
    ''' <param name="GameNo">試合番号</param>
    ''' <returns>試合日</returns>
    ''' <remarks></remarks>
    Friend Function GetGameDay(ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            ' Rows for one game joined with team data; callers read 試合日 and 先攻チーム番号 from the first
            ' row.
            Return dao.FillByGameNoJoinTeam(gameNo)
        End Using
    End Function
    ''' <summary>
    ''' 打撃・守備の記録(チーム全試合)印刷用のデータを取得します
    ''' </summary>
    ''' <returns>打撃・守備の記録(チーム全試合)印刷用データテーブル</returns>
    ''' <remarks></remarks>
    Friend Function GetDagekiSyubi_Team(ByVal teamNo As ArrayList) As DataTable
        Dim dt As DataTable
        ' The stats rows come from one DAO instance and the team roster from a second.
        Using dao As New Dao_report
            dt = dao.GetDageki_Syubi_Team(teamNo)
        End Using
        Dim chk As Boolean = False
        Using dao As New Dao_report
            ' Roster players are appended when no row in dt has the same back number and team
            ' number, compared as text. A registered player without recorded stats still appears,
            ' and a player in both lists appears once.
            Dim wdt As DataTable = dao.Get_Team_SENSHU(teamNo)
            ' A Nothing roster leaves dt holding only the stats rows.
            If wdt IsNot Nothing Then
                For i As Integer = 0 To wdt.Rows.Count - 1
                    chk = True
                    ' Scans all of dt for each roster row, including rows imported earlier in this
                    ' loop, so a player repeated in the roster is added only once; the cost is
                    ' stats rows times roster rows comparisons.
                    For k As Integer = 0 To dt.Rows.Count - 1
                        If wdt.Rows(i).Item("背番号").ToString() = dt.Rows(k).Item("背番号").ToString() AndAlso _
                            wdt.Rows(i).Item("チーム番号").ToString() = dt.Rows(k).Item("チーム番号").ToString() Then
                            chk = False
                            Exit For
                        End If
                    Next
                    If chk = True Then
                        ' ImportRow copies the roster row's values into dt's columns by name.
                        dt.ImportRow(wdt.Rows(i))
                    End If
                Next
            End If
        End Using

        ' Returns the stats rows followed by the appended roster rows; the print methods sort them
        ' before binding.
        Return dt
    End Function
    ''' <summary>
    ''' 投手の記録（チーム全試合）印刷用のデータを取得します
    ''' </summary>
    ''' <param name="teamNo">選択されたチーム情報</param>
    ''' <returns>投手の記録（チーム全試合）印刷用データ</returns>
    ''' <remarks></remarks>
    Friend Function GetTousyu_Kiroku_Team(ByRef teamNo As ArrayList) As DataTable
        Using dao As New Dao_report
            ' Pass-through to the report DAO, which is disposed when the Using block exits.
            Return dao.GetTousyu_Kiroku_Team(teamNo)
        End Using
    End Function
    ''' <summary>
    ''' 試合数を取得します(チーム別)
    ''' </summary>
    ''' <param name="teamNo">選択されたタチーム番号</param>
    ''' <returns>試合数のデータテーブル</returns>
    ''' <remarks></remarks>
    Friend Function GetGame_CountByTeam(ByRef teamNo As Integer) As DataTable
        Using dao As New Dao_report
            ' Returns the team's game-count rows; callers read 試合数計 from the first row.
            Return dao.GetGameCountByTeam(teamNo)
        End Using
    End Function
    ''' <summary>
    ''' Per-player game count for one team and back number. kbn is the row's 区分 in the batting
    ''' reports and 2 in the pitching reports, and callers read 試合数 from the first row.
    ''' </summary>
    Friend Function GetGame_CountByTeam_AND_Personal(ByRef teamNo As Integer, ByVal backNO As String, ByVal kbn As Integer) As DataTable
        Using dao As New Dao_report
            Return dao.GetGameCountByTeam_AND_Personal(teamNo, backNO, kbn)
        End Using
    End Function
    ''' <summary>
    ''' 打撃・守備の記録(１試合)印刷用のデータを取得します
    ''' </summary>
    ''' <param name="teamNo">選択されたチーム情報</param>
    ''' <param name="gameNo">選択された試合番号</param>
    ''' <returns>打撃・守備の記録(１試合)印刷用データテーブル</returns>
    ''' <remarks></remarks>
    Friend Function GetDagekiSyubi_Game(ByVal teamNo As ArrayList, ByVal gameNo As Integer, ByVal teamNo_GameNo As ArrayList) As DataTable
        Using dao As New Dao_report
            ' Passes the team list, game number and team/game list unchanged to the report DAO.
            Return dao.GetDageki_Syubi_Game(teamNo, gameNo, teamNo_GameNo)
        End Using
    End Function
    ''' <summary>
    ''' 投手の記録（1試合）印刷用のデータを取得します
    ''' </summary>
    ''' <param name="TeamNo">チーム番号</param>
    ''' <param name="GameNo">試合番号</param>
    ''' <returns>投手の記録（1試合）印刷用データテーブル</returns>
    ''' <remarks></remarks>
    Friend Function GetTousyu_Kiroku_Game(ByRef teamNo As ArrayList, ByVal gameNo As Integer, ByVal teamNo_GameNo As ArrayList) As DataTable
        Using dao As New Dao_report
            ' Pitching counterpart of GetDagekiSyubi_Game, with the same three arguments.
            Return dao.GetTousyu_Kiroku_Game(teamNo, gameNo, teamNo_GameNo)
        End Using
    End Function
    ''' <summary>
    ''' 打撃・守備の記録(全試合の個人成績)印刷用のデータを取得します
    ''' </summary>
    ''' <returns>打撃・守備の記録(全試合の個人成績)印刷用データテーブル</returns>
    ''' <remarks></remarks>
    Friend Function Getdageki_syubi_KOJIN(ByVal kiteidaseki As Integer) As DataTable
        Using dao As New Dao_report
            ' The 規定打席 threshold reaches the query as an integer, parsed by the caller from the
            ' tournament row.
            Return dao.Getdageki_syubi_kojin(kiteidaseki)
        End Using
    End Function
    ''' <summary>
    ''' 投手の記録(全選手の個人成績)印刷用のデータを取得します
    ''' </summary>
    ''' <param name="kiteiTokyuInning">規定投球イニング</param>
    ''' <returns>投手の記録(全選手の個人成績)データテーブル</returns>
    ''' <remarks></remarks>
    Friend Function Gettousyu_KOJIN(ByRef kiteiTokyuInning As Integer, ByVal ENGLISH As Boolean) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' English mode selects the _ENG variant of the query; both variants take the inning
            ' threshold.
            If (ENGLISH = True) Then
                Return dao.GetKirokuNo5_2_ENG(kiteiTokyuInning)
            Else
                Return dao.GetKirokuNo5_2(kiteiTokyuInning)
            End If
        End Using
    End Function
    ''' <summary>
    ''' 選手-成績記録データテーブルから選手情報を取得します
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns>選手情報のデータテーブル</returns>
    ''' <remarks></remarks>
    Friend Function GetSensyu(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU
            ' Player rows for one team number and back number; callers read 選手名, FirstName and
            ' LastName from the first row.
            Return dao.FillByTeamNo_BackNo(teamNo, backNo, "")
        End Using
    End Function
    Friend Function GetTeamOrder(ByVal teamNo As Integer) As DataTable
        Using dao As New Dao_TEAM
            ' Team rows for a single team number through FillByTeamNo.
            Return dao.FillByTeamNo(teamNo)
        End Using
    End Function
#End Region
#Region "켕竣"
    ''' <summary>
    ''' 守備位置を取得します(試合で絞り込み)
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns>守備位置のデータテーブル</returns>
    ''' <remarks></remarks>
    Friend Function getPosition_And_GameNo(ByVal teamNo As Integer, ByVal backNo As String, ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Positions of one player in one game.
            Return dao.get_position(teamNo, backNo, gameNo)
        End Using
    End Function
    ''' <summary>
    ''' 守備位置を取得します
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns>守備位置のデータテーブル</returns>
    ''' <remarks></remarks>
    Friend Function getPosition(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Same query with 0 in the game-number slot, the form used by the team-wide and
            ' individual-total reports.
            Return dao.get_position(teamNo, backNo, 0)
        End Using
    End Function
    ''' <summary>
    ''' 打方・投方を取得します
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUchikata_And_GameNo(ByVal teamNo As Integer, ByVal backNo As String, ByVal GameNo As Integer) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Kind 1 with a game number; callers read 打方 from the result.
            Return dao.get_Uchikata_Nagekata(teamNo, backNo, 1, GameNo)
        End Using
    End Function
    ''' <summary>
    ''' 打方・投方を取得します
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNagekata_And_GameNo(ByVal teamNo As Integer, ByVal backNo As String, ByVal GameNo As Integer) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Kind 2 with a game number; callers read 投方 from the result.
            Return dao.get_Uchikata_Nagekata(teamNo, backNo, 2, GameNo)
        End Using
    End Function
    ''' <summary>
    ''' 打方を取得します
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetUchikata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Kind 1 with 0 for the game number; used by the all-games batting reports.
            Return dao.get_Uchikata_Nagekata(teamNo, backNo, 1, 0)
        End Using
    End Function
    ''' <summary>
    ''' 投方を取得します
    ''' </summary>
    ''' <param name="teamNo">選択したチーム番号</param>
    ''' <param name="backNo">選択した背番号</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function GetNagekata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Kind 2 with 0 for the game number; used by the all-games pitching reports.
            Return dao.get_Uchikata_Nagekata(teamNo, backNo, 2, 0)
        End Using
    End Function
#End Region
#Region " IDisposable Support "
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Overloads Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Overloads Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Tells the runtime to skip finalization of this instance once Dispose has run.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
