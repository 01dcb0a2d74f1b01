''' <summary>
''' Builds two outputs for one game from the same batting-order data: a Crystal Reports preview in
''' PrintReport, and an Excel scorecard in PrintReportScore, written from a template with
''' SpreadsheetGear and then opened in Excel. Both methods run the same flow. They query rows for
''' the game number and stop with message E0042 when none come back. They then fill in each row from
''' the first tournament-master row and from name lookups for the umpires and officials, venue,
''' teams and round. PrintReport overwrites the Japanese columns in place when the language is 英語.
''' PrintReportScore keeps the Japanese values and writes English equivalents into extra 英語表記
''' columns. PrintReportScore asks for the save path first, through SaveFileDialog, which writes the
''' chosen path back through its ByRef argument.
''' </summary>
Public Class SBR007Service
    Implements IDisposable
#Region "変数宣言"
    ''' <summary>
    ''' メッセージプロバイダ
    ''' </summary>
    ''' <remarks></remarks>
    Private _MessageProvider As New NC.Fx.Utilities.Message.MessageProvider()

    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

#End Region
    ''' <summary>
    ''' 帳票印刷
    ''' </summary>
    ''' <param name="gameNo"></param>
    ''' <param name="iGengo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function PrintReport(ByVal gameNo As Integer, ByVal iGengo As String) As Boolean

        '言語指定が無い場合は【日本語】
        If String.IsNullOrEmpty(iGengo.Trim) Then
            ' A blank or whitespace-only language falls back to Japanese, so later code only has
            ' to test for the exact string 英語.
            iGengo = "日本語"
        End If
        ' 帳票
        Dim rptReport As CrystalDecisions.CrystalReports.Engine.ReportClass
        ' Only the exact value 英語 selects the English layout SBR907Report. The same test later
        ' chooses the English query in GetDajyunListData and turns on the translation block inside
        ' the loop.
        If iGengo = "英語" Then
            rptReport = New SBR907Report()
        Else
            rptReport = New SBR007Report()
        End If
        ' データセット
        Dim dsInst As New dsListWork()
        ' These tables are reassigned on every loop pass and hold only the most recent lookup
        ' result.
        Dim dtDajyunList As Data.DataTable = Nothing                'データ取得用
        Dim dtKai As Data.DataTable = Nothing                       'データ取得用
        Dim dtKaijyoNm As Data.DataTable = Nothing                  'データ取得用
        Dim dtTeamNm As Data.DataTable = Nothing                    'データ取得用

        '打順表情報データ取得
        dtDajyunList = GetDajyunListData(gameNo, iGengo)
        ' With no rows there is nothing to bind, so the user sees E0042 and the method returns
        ' False without showing a preview.
        If dtDajyunList.Rows.Count = 0 Then
            'データがない場合
            _MessageProvider("E0042").Show()
            ' The report object was created before the data check, so it has to be disposed on
            ' this early exit as well.
            rptReport.Dispose()
            Return False
        End If

        '大会名等DB
        Dim dtTaikaiMei As Data.DataTable = Me.GetTaikaimeiData()
        'カラム追加（帳票カラム合わせのため）
        If Not dtDajyunList.Columns.Contains("会場所在地") Then dtDajyunList.Columns.Add("会場所在地")

        '打順表に大会DBコード埋め
        For i As Integer = 0 To dtDajyunList.Rows.Count - 1

            '会場所在地
            dtDajyunList.Rows(i)("会場所在地") = dtTaikaiMei.Rows(0)("会場所在地").ToString()

            '視震の名前を、審判記録員から仮名を取得（漢字のままではレイアウトの関係上小さすぎて潰れてアウト）
            Dim dtKana As Data.DataTable = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("球審").ToString)
            ' The lookup runs once per official: eight roles per row in this method. When a name
            ' has no match, or the lookup returns Nothing, the kana column keeps whatever the
            ' query supplied.
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("球審仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("一塁塁審").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("一塁塁審仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("二塁塁審").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("二塁塁審仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("三塁塁審").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("三塁塁審仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("副審１").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("副審１仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("副審２").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("副審２仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("公式記録員").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("公式記録員仮名") = dtKana.Rows(0)("仮名")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("放送員").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("放送員仮名") = dtKana.Rows(0)("仮名")
            End If

            '言語指定が英語の場合、英語等修正をする
            If iGengo = "英語" Then
                '大会名
                dtDajyunList.Rows(i)("大会名") = dtTaikaiMei.Rows(0)("大会名英語表記").ToString
                '会場所在地
                dtDajyunList.Rows(i)("会場所在地") = dtTaikaiMei.Rows(0)("会場所在地英語表記").ToString


                ' Replaces the Japanese venue name with its English name. When the venue is not
                ' found, or its English name is empty, the column becomes an empty string. An
                ' exception is swallowed, and then the Japanese name is left in place.
                Try
                    Using dao As New Dao_KAIJYO
                        dtKaijyoNm = dao.FillByKaijyoNm(dtDajyunList.Rows(i)("会場").ToString)
                        If dtKaijyoNm Is Nothing OrElse dtKaijyoNm.Rows.Count = 0 Then
                            '会場名が存在しない場合、空文字にする
                            dtDajyunList.Rows(i)("会場") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtKaijyoNm.Rows(0)("会場名英語表記").ToString) Then
                                dtDajyunList.Rows(i)("会場") = dtKaijyoNm.Rows(0)("会場名英語表記").ToString
                            Else
                                dtDajyunList.Rows(i)("会場") = ""
                            End If
                        End If
                    End Using
                Catch ex As Exception

                End Try
                'チーム名
                Try
                    ' Both teams share one Try block. An exception while translating the
                    ' first-batting team therefore also skips the second-batting team, which keeps
                    ' its Japanese name.
                    Using dao As New Dao_TEAM
                        dtTeamNm = dao.FillByTeamNM(dtDajyunList.Rows(i)("先攻チーム名").ToString)
                        If dtTeamNm Is Nothing OrElse dtTeamNm.Rows.Count = 0 Then
                            '会場名が存在しない場合、空文字にする
                            dtDajyunList.Rows(i)("先攻チーム名") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtTeamNm.Rows(0)("チーム名英語表記").ToString) Then
                                dtDajyunList.Rows(i)("先攻チーム名") = dtTeamNm.Rows(0)("チーム名英語表記").ToString
                            Else
                                dtDajyunList.Rows(i)("先攻チーム名") = ""
                            End If
                        End If

                        dtTeamNm = dao.FillByTeamNM(dtDajyunList.Rows(i)("後攻チーム名").ToString)
                        If dtTeamNm Is Nothing OrElse dtTeamNm.Rows.Count = 0 Then
                            '会場名が存在しない場合、空文字にする
                            dtDajyunList.Rows(i)("後攻チーム名") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtTeamNm.Rows(0)("チーム名英語表記").ToString) Then
                                dtDajyunList.Rows(i)("後攻チーム名") = dtTeamNm.Rows(0)("チーム名英語表記").ToString
                            Else
                                dtDajyunList.Rows(i)("後攻チーム名") = ""
                            End If
                        End If
                    End Using
                Catch ex As Exception

                End Try
                '第ｎ試合
                Using dao As New Dao_nkaisen
                    ' This lookup is not wrapped in Try, so a failure here propagates out of
                    ' PrintReport. An unknown or blank round becomes an empty string.
                    dtKai = dao.Fill回戦(dtDajyunList.Rows(i)("第ｎ試合").ToString)
                    If dtKai Is Nothing OrElse dtKai.Rows.Count = 0 Then
                        dtDajyunList.Rows(i)("第ｎ試合") = ""
                    Else
                        If Not String.IsNullOrEmpty(dtKai.Rows(0)("英語表記").ToString) Then
                            dtDajyunList.Rows(i)("第ｎ試合") = dtKai.Rows(0)("英語表記").ToString
                        Else
                            dtDajyunList.Rows(i)("第ｎ試合") = ""
                        End If
                    End If
                End Using

                '試合日付
                Try
                    If Not String.IsNullOrEmpty(dtDajyunList.Rows(i)("試合日").ToString) Then
                        ' Removing 年, 月 and 日 must leave exactly eight digits for the yyyyMMdd
                        ' pattern. A month or day without a leading zero fails the parse, and the
                        ' caught exception leaves the original text unchanged. On success the
                        ' value is rewritten as MM/dd/yyyy.
                        Dim rdate As DateTime = DateTime.ParseExact(dtDajyunList.Rows(i)("試合日").ToString.Replace("年", "").Replace("月", "").Replace("日", ""), _
                                                                             "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                        dtDajyunList.Rows(i)("試合日") = rdate.ToString("MM/dd/yyyy")
                    End If
                Catch ex As Exception

                End Try

                '第ｎ節大会
                Try
                    ' Turns a label such as 第3日目 into Day3: 第 becomes Day, then 日 and 目 are
                    ' removed.
                    dtDajyunList.Rows(i)("第ｎ節大会") = dtDajyunList.Rows(i)("第ｎ節大会").ToString.Replace("第", "Day").Replace("日", "").Replace("目", "")
                Catch ex As Exception

                End Try
            End If

        Next

        ' 用紙を横向きに設定 
        rptReport.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape

        ' Merge copies the prepared rows into the typed dataset's dtSBR007 table, matching columns
        ' by name.
        dsInst.dtSBR007.Merge(dtDajyunList)
        ' レポートにデータを設定
        rptReport.SetDataSource(dsInst)

        'プレビュー画面を表示
        '他の画面と合わせたため、内部的には残っていた「PDF」の文字を削除
        Try
            ' The preview is modal, so the method waits here until the user closes it. The Finally
            ' block disposes the report even if the preview throws.
            Using frmRepo As New NCCommonLib.AbsReportPreview
                With frmRepo
                    .Text = "打順表"
                    ._cr = rptReport
                    ._pdfFileName = "打順表"
                    .ShowDialog()
                End With
            End Using
        Finally
            rptReport.Dispose()
        End Try
        ' Returns True once the preview closes, whether or not anything was printed.
        Return True
    End Function

    ''' <summary>
    ''' 出力イベント
    ''' </summary>
    ''' <param name="gameNo">1~4・・・チーム数</param>
    ''' <param name="iType">国際・国内</param>
    ''' <remarks></remarks>
    Friend Function PrintReportScore(ByVal gameNo As Integer, ByVal iType As String, ByVal iFileName As String) As Boolean


        ' One range variable is reused for every cell written below.
        Dim rc As SpreadsheetGear.IRange

        Dim dtDajyunList As Data.DataTable = Nothing                    'データ取得用
        Dim dtKai As Data.DataTable = Nothing                           'データ取得用
        Dim dtKaijyoNm As Data.DataTable = Nothing                      'データ取得用
        Dim dtTeamNm As Data.DataTable = Nothing                        'データ取得用

        ' Stays False only for the cancelled-dialog path; the other exits return literals.
        Dim result As Boolean = False


        'SAVEダイアログ
        If SaveFileDialog(iFileName) = False Then
            ' The save path is chosen before any data is read. Because iFileName is passed ByRef
            ' to SaveFileDialog, the local copy now holds the chosen path that SaveAs uses later.
            Return result
        End If

        Dim tmpFilename As String
        ' Only 国際 selects the international template; any other type gets the domestic one. Both
        ' paths are relative, so they resolve against the process's current directory.
        If iType = "国際" Then
            tmpFilename = ".\Presentation\Reports\スコアカード（国際版）.xlsx"
        Else
            tmpFilename = ".\Presentation\Reports\スコアカード（国内版）.xlsx"
        End If

        '打順表情報データ取得
        dtDajyunList = GetDajyunListDataScore(gameNo)
        ' With no rows the method shows E0042 and returns False. The user has already picked a
        ' file, but nothing is written to it.
        If dtDajyunList.Rows.Count = 0 Then
            'データがない場合
            _MessageProvider("E0042").Show()
            Return False
        End If

        '大会名等DB
        Dim dtTaikaiMei As Data.DataTable = Me.GetTaikaimeiData()
        'カラム追加（帳票カラム合わせのため）
        If Not dtDajyunList.Columns.Contains("会場所在地") Then dtDajyunList.Columns.Add("会場所在地")
        ' These columns are added so the assignments by name in the loop and the sheet writes
        ' below find them. The Contains checks avoid adding a duplicate when the score query
        ' already returns the column.
        If Not dtDajyunList.Columns.Contains("選手名英語表記") Then dtDajyunList.Columns.Add("選手名英語表記")

        If Not dtDajyunList.Columns.Contains("大会名英語表記") Then dtDajyunList.Columns.Add("大会名英語表記")
        If Not dtDajyunList.Columns.Contains("会場所在地英語表記") Then dtDajyunList.Columns.Add("会場所在地英語表記")

        If Not dtDajyunList.Columns.Contains("会場名英語表記") Then dtDajyunList.Columns.Add("会場名英語表記")

        If Not dtDajyunList.Columns.Contains("先攻チーム名英語表記") Then dtDajyunList.Columns.Add("先攻チーム名英語表記")

        If Not dtDajyunList.Columns.Contains("後攻チーム名英語表記") Then dtDajyunList.Columns.Add("後攻チーム名英語表記")

        If Not dtDajyunList.Columns.Contains("第ｎ試合英語表記") Then dtDajyunList.Columns.Add("第ｎ試合英語表記")

        If Not dtDajyunList.Columns.Contains("先攻チーム都道府県") Then dtDajyunList.Columns.Add("先攻チーム都道府県")
        If Not dtDajyunList.Columns.Contains("後攻チーム都道府県") Then dtDajyunList.Columns.Add("後攻チーム都道府県")

        If Not dtDajyunList.Columns.Contains("球審英語表記") Then dtDajyunList.Columns.Add("球審英語表記")
        If Not dtDajyunList.Columns.Contains("一塁塁審英語表記") Then dtDajyunList.Columns.Add("一塁塁審英語表記")
        If Not dtDajyunList.Columns.Contains("二塁塁審英語表記") Then dtDajyunList.Columns.Add("二塁塁審英語表記")
        If Not dtDajyunList.Columns.Contains("三塁塁審英語表記") Then dtDajyunList.Columns.Add("三塁塁審英語表記")
        If Not dtDajyunList.Columns.Contains("公式記録員英語表記") Then dtDajyunList.Columns.Add("公式記録員英語表記")
        If Not dtDajyunList.Columns.Contains("放送員英語表記") Then dtDajyunList.Columns.Add("放送員英語表記")

        If Not dtDajyunList.Columns.Contains("試合日英語表記") Then dtDajyunList.Columns.Add("試合日英語表記")

        '打順表に大会DBコード埋め
        For i As Integer = 0 To dtDajyunList.Rows.Count - 1
            '会場所在地
            dtDajyunList.Rows(i)("会場所在地") = dtTaikaiMei.Rows(0)("会場所在地").ToString()

            '視震の名前を、審判記録員から仮名を取得（漢字のままではレイアウトの関係上小さすぎて潰れてアウト）
            Dim dtKana As Data.DataTable = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("球審").ToString)
            ' Each match fills both the kana and the English name. Six roles are looked up here,
            ' with no assistant umpires. Without a match, the English column stays unset.
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("球審仮名") = dtKana.Rows(0)("仮名")
                dtDajyunList.Rows(i)("球審英語表記") = dtKana.Rows(0)("審判記録員英語表記")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("一塁塁審").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("一塁塁審仮名") = dtKana.Rows(0)("仮名")
                dtDajyunList.Rows(i)("一塁塁審英語表記") = dtKana.Rows(0)("審判記録員英語表記")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("二塁塁審").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("二塁塁審仮名") = dtKana.Rows(0)("仮名")
                dtDajyunList.Rows(i)("二塁塁審英語表記") = dtKana.Rows(0)("審判記録員英語表記")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("三塁塁審").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("三塁塁審仮名") = dtKana.Rows(0)("仮名")
                dtDajyunList.Rows(i)("三塁塁審英語表記") = dtKana.Rows(0)("審判記録員英語表記")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("公式記録員").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("公式記録員仮名") = dtKana.Rows(0)("仮名")
                dtDajyunList.Rows(i)("公式記録員英語表記") = dtKana.Rows(0)("審判記録員英語表記")
            End If

            dtKana = Me.Get_ShinpanKirokuin_Kana(dtDajyunList.Rows(i)("放送員").ToString)
            If dtKana IsNot Nothing AndAlso dtKana.Rows.Count <> 0 Then
                dtDajyunList.Rows(i)("放送員仮名") = dtKana.Rows(0)("仮名")
                dtDajyunList.Rows(i)("放送員英語表記") = dtKana.Rows(0)("審判記録員英語表記")
            End If

            '大会名
            dtDajyunList.Rows(i)("大会名英語表記") = dtTaikaiMei.Rows(0)("大会名英語表記").ToString
            '会場所在地
            dtDajyunList.Rows(i)("会場所在地英語表記") = dtTaikaiMei.Rows(0)("会場所在地英語表記").ToString


            Try
                Using dao As New Dao_KAIJYO
                    ' The English venue name goes to its own column, and the Japanese 会場 is kept.
                    ' The column is an empty string when the venue is missing or has no English
                    ' name.
                    dtKaijyoNm = dao.FillByKaijyoNm(dtDajyunList.Rows(i)("会場").ToString)
                    If dtKaijyoNm Is Nothing OrElse dtKaijyoNm.Rows.Count = 0 Then
                        '会場名が存在しない場合、空文字にする
                        dtDajyunList.Rows(i)("会場名英語表記") = ""
                    Else
                        If Not String.IsNullOrEmpty(dtKaijyoNm.Rows(0)("会場名英語表記").ToString) Then
                            dtDajyunList.Rows(i)("会場名英語表記") = dtKaijyoNm.Rows(0)("会場名英語表記").ToString
                        Else
                            dtDajyunList.Rows(i)("会場名英語表記") = ""
                        End If
                    End If
                End Using
            Catch ex As Exception

            End Try
            'チーム名
            Try
                Using dao As New Dao_TEAM
                    ' Besides the English name, the team's prefecture is copied. Both fields
                    ' become empty strings when the team is not found. One Try covers both teams,
                    ' so a failure on the first skips the second.
                    dtTeamNm = dao.FillByTeamNM(dtDajyunList.Rows(i)("先攻チーム名").ToString)
                    If dtTeamNm Is Nothing OrElse dtTeamNm.Rows.Count = 0 Then
                        '会場名が存在しない場合、空文字にする
                        dtDajyunList.Rows(i)("先攻チーム名英語表記") = ""
                        dtDajyunList.Rows(i)("先攻チーム都道府県") = ""
                    Else
                        If Not String.IsNullOrEmpty(dtTeamNm.Rows(0)("チーム名英語表記").ToString) Then
                            dtDajyunList.Rows(i)("先攻チーム名英語表記") = dtTeamNm.Rows(0)("チーム名英語表記").ToString
                        Else
                            dtDajyunList.Rows(i)("先攻チーム名英語表記") = ""
                        End If
                        dtDajyunList.Rows(i)("先攻チーム都道府県") = dtTeamNm.Rows(0)("都道府県").ToString
                    End If

                    dtTeamNm = dao.FillByTeamNM(dtDajyunList.Rows(i)("後攻チーム名").ToString)
                    If dtTeamNm Is Nothing OrElse dtTeamNm.Rows.Count = 0 Then
                        '会場名が存在しない場合、空文字にする
                        dtDajyunList.Rows(i)("後攻チーム名英語表記") = ""
                        dtDajyunList.Rows(i)("後攻チーム都道府県") = ""
                    Else
                        If Not String.IsNullOrEmpty(dtTeamNm.Rows(0)("チーム名英語表記").ToString) Then
                            dtDajyunList.Rows(i)("後攻チーム名英語表記") = dtTeamNm.Rows(0)("チーム名英語表記").ToString
                        Else
                            dtDajyunList.Rows(i)("後攻チーム名英語表記") = ""
                        End If
                        dtDajyunList.Rows(i)("後攻チーム都道府県") = dtTeamNm.Rows(0)("都道府県").ToString
                    End If
                End Using
            Catch ex As Exception

            End Try
            '第ｎ試合
            Using dao As New Dao_nkaisen
                ' The English round name goes to its own column. As in PrintReport, this lookup is
                ' outside any Try.
                dtKai = dao.Fill回戦(dtDajyunList.Rows(i)("第ｎ試合").ToString)
                If dtKai Is Nothing OrElse dtKai.Rows.Count = 0 Then
                    dtDajyunList.Rows(i)("第ｎ試合英語表記") = ""
                Else
                    If Not String.IsNullOrEmpty(dtKai.Rows(0)("英語表記").ToString) Then
                        dtDajyunList.Rows(i)("第ｎ試合英語表記") = dtKai.Rows(0)("英語表記").ToString
                    Else
                        dtDajyunList.Rows(i)("第ｎ試合英語表記") = ""
                    End If
                End If
            End Using

            '試合日付
            Try
                If Not String.IsNullOrEmpty(dtDajyunList.Rows(i)("試合日").ToString) Then
                    ' 年 and 月 become slashes and 日 is dropped before Date.Parse, which uses the
                    ' current culture. The result is written with a full English month name, as in
                    ' dd-MMMM-yyyy. This must read 試合日 before the next block replaces it with era
                    ' text that would no longer parse.
                    Dim ddate As Date = Date.Parse(dtDajyunList.Rows(i)("試合日").ToString.Replace("年", "/").Replace("月", "/").Replace("日", ""))
                    dtDajyunList.Rows(i)("試合日英語表記") = ddate.ToString("dd-MMMM-yyyy", System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
                End If
            Catch ex As Exception

            End Try

            Try
                ' A ja-JP culture with the Japanese calendar makes gg print the era name, yy the
                ' year within that era, and ddd the short Japanese weekday. 試合日 is then
                ' overwritten with that form for the Japanese cell.
                Dim date_japanese As New System.Globalization.JapaneseCalendar
                Dim nfi As New System.Globalization.CultureInfo("ja-JP", False)
                nfi.DateTimeFormat.Calendar = date_japanese
                If Not String.IsNullOrEmpty(dtDajyunList.Rows(i)("試合日").ToString) Then
                    ' This parses the same original text as the English block, because 試合日 is only
                    ' reassigned on the next line.
                    Dim ddate As Date = Date.Parse(dtDajyunList.Rows(i)("試合日").ToString.Replace("年", "/").Replace("月", "/").Replace("日", ""))
                    dtDajyunList.Rows(i)("試合日") = ddate.ToString("ggyy年MM月dd日(ddd)", nfi)
                End If
            Catch ex As Exception

            End Try

            '第ｎ節大会
            If iType = "国際" Then
                Try
                    dtDajyunList.Rows(i)("第ｎ節大会") = dtDajyunList.Rows(i)("第ｎ節大会").ToString.Replace("第", "Day").Replace("日", "").Replace("目", "")
                Catch ex As Exception

                End Try
            End If


        Next

        'TEMPLATEファイル取り込み
        Dim book As SpreadsheetGear.IWorkbook

        '以下追記 ver15
        book = SpreadsheetGear.Factory.GetWorkbook(tmpFilename)
        '書き込み対象のシート定義（試合入力）
        Dim sheet As SpreadsheetGear.IWorksheet = book.Worksheets("打順入力")


        '打順表部に書き込み
        For i As Integer = 1 To 10
            'Home
            rc = sheet.Cells(i, 3)
            ' Column names are a prefix plus a full-width slot number; for example, i = 10 reads
            ' 先背番号１０.
            rc.Formula = dtDajyunList.Rows(0)("先背番号" & ZenkakuHenkan_SU(i)).ToString
            rc = sheet.Cells(i, 4)
            rc.Formula = dtDajyunList.Rows(0)("先氏名" & ZenkakuHenkan_SU(i)).ToString
            rc = sheet.Cells(i, 5)
            rc.Formula = dtDajyunList.Rows(0)("先氏名英語" & ZenkakuHenkan_SU(i)).ToString
            rc = sheet.Cells(i, 6)
            rc.Formula = dtDajyunList.Rows(0)("先位置" & ZenkakuHenkan_SU(i)).ToString
            ' The player whose position value is "1" is also copied into the separate block at row
            ' 10, columns 8 to 10. If several slots hold "1", the last one wins.
            If dtDajyunList.Rows(0)("先位置" & ZenkakuHenkan_SU(i)).ToString = "1" Then
                rc = sheet.Cells(10, 8)
                rc.Formula = dtDajyunList.Rows(0)("先背番号" & ZenkakuHenkan_SU(i)).ToString
                rc = sheet.Cells(10, 9)
                rc.Formula = dtDajyunList.Rows(0)("先氏名" & ZenkakuHenkan_SU(i)).ToString
                rc = sheet.Cells(10, 10)
                rc.Formula = dtDajyunList.Rows(0)("先氏名英語" & ZenkakuHenkan_SU(i)).ToString
            End If
        Next

        ' Away lineup: the same layout shifted down 13 rows, to rows 14 through 23, with its
        ' position-"1" block at row 23.
        For i As Integer = 1 To 10
            'AWAY
            rc = sheet.Cells(i + 13, 3)
            rc.Formula = dtDajyunList.Rows(0)("後背番号" & ZenkakuHenkan_SU(i)).ToString
            rc = sheet.Cells(i + 13, 4)
            rc.Formula = dtDajyunList.Rows(0)("後氏名" & ZenkakuHenkan_SU(i)).ToString
            rc = sheet.Cells(i + 13, 5)
            rc.Formula = dtDajyunList.Rows(0)("後氏名英語" & ZenkakuHenkan_SU(i)).ToString
            rc = sheet.Cells(i + 13, 6)
            rc.Formula = dtDajyunList.Rows(0)("後位置" & ZenkakuHenkan_SU(i)).ToString
            If dtDajyunList.Rows(0)("後位置" & ZenkakuHenkan_SU(i)).ToString = "1" Then
                rc = sheet.Cells(23, 8)
                rc.Formula = dtDajyunList.Rows(0)("後背番号" & ZenkakuHenkan_SU(i)).ToString
                rc = sheet.Cells(23, 9)
                rc.Formula = dtDajyunList.Rows(0)("後氏名" & ZenkakuHenkan_SU(i)).ToString
                rc = sheet.Cells(23, 10)
                rc.Formula = dtDajyunList.Rows(0)("後氏名英語" & ZenkakuHenkan_SU(i)).ToString

            End If
        Next
        ' The lineup sheet is hidden after filling, so it is not shown when the workbook is opened
        ' in Excel.
        sheet.Visible = SpreadsheetGear.SheetVisibility.Hidden

        '書き込み対象のシート定義（試合入力）
        sheet = book.Worksheets("試合情報")

        '試合情報部に書き込み
        '大会名
        rc = sheet.Cells(1, 1)
        ' Labels go in every other row. Column 1 holds the Japanese value and column 2 the English
        ' one, and the team rows also have the prefecture in column 3.
        rc.Formula = dtDajyunList.Rows(0)("大会名").ToString
        rc = sheet.Cells(1, 2)
        rc.Formula = dtDajyunList.Rows(0)("大会名英語表記").ToString
        '会場名
        rc = sheet.Cells(3, 1)
        rc.Formula = dtDajyunList.Rows(0)("会場").ToString
        rc = sheet.Cells(3, 2)
        rc.Formula = dtDajyunList.Rows(0)("会場名英語表記").ToString
        '試合日付
        rc = sheet.Cells(5, 1)
        ' By now this holds the era-formatted Japanese date produced in the loop, not the raw
        ' query value.
        rc.Formula = dtDajyunList.Rows(0)("試合日").ToString
        rc = sheet.Cells(5, 2)
        rc.Formula = dtDajyunList.Rows(0)("試合日英語表記").ToString
        '先攻チーム名
        rc = sheet.Cells(7, 1)
        rc.Formula = dtDajyunList.Rows(0)("先攻チーム名").ToString
        rc = sheet.Cells(7, 2)
        rc.Formula = dtDajyunList.Rows(0)("先攻チーム名英語表記").ToString
        rc = sheet.Cells(7, 3)
        rc.Formula = dtDajyunList.Rows(0)("先攻チーム都道府県").ToString
        '後攻チーム名
        rc = sheet.Cells(9, 1)
        rc.Formula = dtDajyunList.Rows(0)("後攻チーム名").ToString
        rc = sheet.Cells(9, 2)
        rc.Formula = dtDajyunList.Rows(0)("後攻チーム名英語表記").ToString
        rc = sheet.Cells(9, 3)
        rc.Formula = dtDajyunList.Rows(0)("後攻チーム都道府県").ToString
        '球審
        rc = sheet.Cells(12, 1)
        rc.Formula = dtDajyunList.Rows(0)("球審").ToString
        rc = sheet.Cells(12, 2)
        rc.Formula = dtDajyunList.Rows(0)("球審英語表記").ToString
        '一塁塁審
        rc = sheet.Cells(14, 1)
        rc.Formula = dtDajyunList.Rows(0)("一塁塁審").ToString
        rc = sheet.Cells(14, 2)
        rc.Formula = dtDajyunList.Rows(0)("一塁塁審英語表記").ToString
        '二塁塁審
        rc = sheet.Cells(16, 1)
        rc.Formula = dtDajyunList.Rows(0)("二塁塁審").ToString
        rc = sheet.Cells(16, 2)
        rc.Formula = dtDajyunList.Rows(0)("二塁塁審英語表記").ToString
        '三塁塁審
        rc = sheet.Cells(18, 1)
        rc.Formula = dtDajyunList.Rows(0)("三塁塁審").ToString
        rc = sheet.Cells(18, 2)
        rc.Formula = dtDajyunList.Rows(0)("三塁塁審英語表記").ToString
        '公式記録員
        rc = sheet.Cells(20, 1)
        rc.Formula = dtDajyunList.Rows(0)("公式記録員").ToString
        rc = sheet.Cells(20, 2)
        rc.Formula = dtDajyunList.Rows(0)("公式記録員英語表記").ToString
        '放送員
        rc = sheet.Cells(22, 1)
        rc.Formula = dtDajyunList.Rows(0)("放送員").ToString
        rc = sheet.Cells(22, 2)
        rc.Formula = dtDajyunList.Rows(0)("放送員英語表記").ToString
        '会場所在地
        rc = sheet.Cells(24, 1)
        rc.Formula = dtDajyunList.Rows(0)("会場所在地").ToString
        rc = sheet.Cells(24, 2)
        rc.Formula = dtDajyunList.Rows(0)("会場所在地英語表記").ToString
        '試合番号
        rc = sheet.Cells(26, 1)
        rc.Formula = dtDajyunList.Rows(0)("試合番号").ToString
        '第n試合
        rc = sheet.Cells(28, 1)
        ' This reads 第n試合 with a half-width n, a different column from 第ｎ試合, which the loop
        ' translated. Its value reaches the sheet as the query returned it.
        rc.Formula = dtDajyunList.Rows(0)("第n試合").ToString
        '何日
        rc = sheet.Cells(30, 1)
        rc.Formula = dtDajyunList.Rows(0)("何日").ToString
        '何試合
        rc = sheet.Cells(32, 1)
        ' Takes only the second character. A value like 第2試合 yields 2, and a value shorter than
        ' two characters throws here.
        rc.Formula = dtDajyunList.Rows(0)("第何試合").ToString.Substring(1, 1)

        sheet.Visible = SpreadsheetGear.SheetVisibility.Hidden

        ' Writes an .xlsx file to the chosen path. The dialog already asked about overwriting an
        ' existing file.
        book.SaveAs(iFileName, SpreadsheetGear.FileFormat.OpenXMLWorkbook)

        ' Starts Excel through COM interop, makes it visible and opens the saved file, so the user
        ' lands in the finished scorecard.
        Dim xlsApp As New Excel.Application
        Dim xlsBooks As Excel.Workbooks
        xlsBooks = xlsApp.Workbooks

        xlsApp.Visible = True
        xlsBooks.Open(iFileName)

        '---------------------------
        ' Return Fileload
        '---------------------------
        Return True
    End Function

    ''' <summary>
    ''' Maps 1 through 10 to the full-width digit strings used in column-name suffixes. The string
    ''' Case labels are converted to Integer for the comparison, and any value outside 1 to 10 gives
    ''' an empty string.
    ''' </summary>
    Private Function ZenkakuHenkan_SU(ByVal SU As Integer) As String
        Dim zen As String
        Select Case SU
            Case "1" : zen = "１"
            Case "2" : zen = "２"
            Case "3" : zen = "３"
            Case "4" : zen = "４"
            Case "5" : zen = "５"
            Case "6" : zen = "６"
            Case "7" : zen = "７"
            Case "8" : zen = "８"
            Case "9" : zen = "９"
            Case "10" : zen = "１０"


            Case Else
                zen = ""
        End Select
        Return zen
    End Function

    '''<summary>SaveFileDialog</summary>
    Private Function SaveFileDialog(ByRef pFileName As String) As Boolean
        ' Returns True and writes the selected path back into pFileName only when the user presses
        ' OK. On cancel, pFileName keeps the default name that was passed in.
        Dim result As Boolean = False
        '保存ファイルダイアログ
        Dim fileDialog As New System.Windows.Forms.SaveFileDialog()
        'ダイアログボックスのタイトル 
        fileDialog.Title = "ファイルの保存"
        'デフォルトのファイル名を表示
        fileDialog.FileName = pFileName
        '保存ファイル設定
        fileDialog.Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.xlsx;*.XLSX"
        'ダイアログが最初に表示された時に表示されるファイルインデックスを設定します。
        fileDialog.FilterIndex = 2
        '前回開いた時に選択していたフォルダを記憶する
        fileDialog.RestoreDirectory = True
        'ヘルプボタンを表示しない 
        fileDialog.ShowHelp = False
        '「ファイルは既に存在します。置き換えますか？」というメッセージを表示するかどうか設定
        fileDialog.OverwritePrompt = True
        'ファイル選択時存在するファイルパスのみ指定可
        fileDialog.CheckPathExists = True

        'OKボタンがクリックされたとき、選択されたファイル名を表示する  
        If fileDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            result = True
            pFileName = fileDialog.FileName
        Else
            result = False
        End If

        'ダイアログボックスを破棄する  
        fileDialog.Dispose()

        Return result
    End Function

    ''' <summary>
    ''' マスタ情報取得処理:大会名等
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTaikaimeiData() As System.Data.DataTable
        ' Returns every tournament-master row. Both print methods read only the first row, so this
        ' table needs at least one row.
        Using dao As New Dao_TAIKAIMEI
            Return dao.FillAll()
        End Using
    End Function

    ''' <summary>
    ''' 自動処理：打順表データ取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetDajyunListData(ByVal gameNo As Integer, ByVal ENGLISH As String) As System.Data.DataTable
        ' The language argument chooses between the English and the standard query. As in
        ' PrintReport, only the exact value 英語 selects the English query.
        Using dao As New Dao_TDAJYUNHYO
            If ENGLISH = "英語" Then
                Return dao.GetDajyunData_ENGLISH(gameNo)
            Else
                Return dao.GetDajyunData(gameNo)
            End If
        End Using
    End Function

    ''' <summary>
    ''' 自動処理：打順表データ取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetDajyunListDataScore(ByVal gameNo As Integer) As System.Data.DataTable
        ' A separate query for the scorecard. It supplies the per-slot lineup columns read by
        ' PrintReportScore.
        Using dao As New Dao_TDAJYUNHYO
            Return dao.GetDajyunData_SCORE(gameNo)
        End Using
    End Function


    ''' <summary>
    ''' マスタ情報取得処理:Dao_SHINPAN_KIROKUINのFillByNameから仮名を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Get_ShinpanKirokuin_Kana(ByVal kanjiName As String) As System.Data.DataTable
        ' Looks up an umpire or official by the name stored in the batting-order row. Callers read
        ' 仮名 and, for the scorecard, 審判記録員英語表記 from the first returned row.
        Using dao As New Dao_SHINPAN_KIROKUIN
            Return dao.FillByName(kanjiName)
        End Using
    End Function



#Region " IDisposable Support "
    ''' <summary>
    ''' Only records that disposal ran. The service releases nothing itself, because each DAO is
    ''' scoped by its own Using block inside the methods.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

    ' Visual Basic によって追加されたコードは、破棄可能なパターンを正しく実装するために使用されます。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
