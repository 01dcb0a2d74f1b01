' Builds two cumulative-record reports, one for batters and one for pitchers, and shows each in a
' modal preview. Each print function loads rows through Dao_report and sorts them. It then assigns
' tie-aware ranks in a single pass and fills the team and player columns through
' Dao_TSUSAN_SEISEKI lookups for each row. Finally it re-sorts, merges the rows into a dsListWork
' table and binds that table to the report. When no rows come back, only message E0042 is shown
' and False is returned.
Imports NC.Fx.Data
Imports NCCommonLib
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Public Class SBR019Service
    Implements IDisposable
    ''' <summary>
    ''' Shared by both print functions to look up message E0042, which is shown when a report would
    ''' have no rows.
    ''' </summary>
    Dim _MessageProvider As New NC.Fx.Utilities.Message.MessageProvider

    ''' <summary>
    ''' コンボボックス向けに通算成績の大会名一覧を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTaikaiListByTotalRecord() As DataTable
        ' Both list functions open their own Dao_TSUSAN_SEISEKI and return the DAO's
        ' distinct-value table unchanged.
        Dim ret As New DataTable
        Using dao As New Dao_TSUSAN_SEISEKI
            ret = dao.DistinctTaikaiNm()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' コンボボックス向けに通算成績のチーム名一覧を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTeamListByTotalRecord() As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TSUSAN_SEISEKI
            ret = dao.DistinctTeamNm()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Returns False when the query yields no rows and True after the preview dialog closes. The
    ''' report object is disposed on both paths.
    ''' </summary>
    Friend Function PrintReport_SBR019_01(ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList, ByVal staDate As String, ByVal endDate As String, ByVal kiteiDasekiSu As Integer) As Boolean
        Dim cr As ReportClass = New SBR019_01Report ' レポート
        Dim ds As New dsListWork                    ' レポート用データセット
        Dim dtTotalRecord As DataTable = Nothing    ' レポート用データテーブル
        Dim dv As DataView                          ' レポート用データビュー
        Dim PreDatsuritsu As Double = 0             ' 成績順位用の前回打撃率
        Dim getDataTable As DataTable               ' DBからの取得種類のデータ格納用作業用データテーブル

        ' データ取得
        getDataTable = GetTotalRecordBatter(taikaiNM, teamNo, staDate, endDate, kiteiDasekiSu)

        ' データテーブルに新規項目を追加
        getDataTable.Columns.Add("成績順位", GetType(System.Int16))

        ' 新規項目にソート、設定
        dv = getDataTable.DefaultView
        ' Sorting by 打撃率 in descending order and copying with ToTable gives a table whose Rows
        ' follow the sort order, which the ranking loop depends on. Sorting the view alone would
        ' not reorder the underlying Rows.
        dv.Sort = "打撃率 DESC"
        dtTotalRecord = dv.ToTable

        ' データが取得できなかった場合
        If dtTotalRecord.Rows.Count = 0 Then
            ' On this path the report is released before returning False, and no preview is
            ' opened.
            Dim msg = _MessageProvider("E0042")
            msg.Show()
            cr.Dispose()
            Return False
        Else
            ' 成績取得前の初期処理
            ' 値をセット
            PreDatsuritsu = 0
            Dim i As Integer = 0            ' インデックス
            Dim seisekiJyuni As Integer = 1 ' 成績順位用

            ' 通算成績のデータ数分ループ
            For Each SBR019_01_R As DataRow In dtTotalRecord.Rows
                ' 成績順位を設定
                ' 前の通算成績と打率が異なる場合
                If PreDatsuritsu <> Double.Parse(SBR019_01_R("打撃率").ToString) Then
                    ' Ranks follow competition ranking: the rank jumps to the row's position only
                    ' when the rate changes, so rates 0.400, 0.350, 0.350, 0.300 get ranks 1, 2,
                    ' 2, 4. Because PreDatsuritsu starts at 0 and seisekiJyuni at 1, leading rows
                    ' with a rate of 0 also get rank 1. Each rate must parse with Double.Parse.
                    seisekiJyuni = i + 1
                    PreDatsuritsu = Double.Parse(SBR019_01_R("打撃率").ToString)
                End If
                SBR019_01_R("成績順位") = seisekiJyuni

                ' インデックス繰上げ
                i += 1

                ' チーム関連
                Dim dtResult As DataTable

                ' 選手関連
                Dim dtResultschoolPlayerBaseInfo As DataTable
                Dim dtResult2 As DataTable

                ' 基本情報対し結果を情報の解析と取得(チーム関連)
                dtResult = GetTotalRecordBatterByTotalRecordNo("1", SBR019_01_R("通算成績番号").ToString, taikaiNM, teamNo, staDate, endDate)

                ' 取得したチーム関連データの不足分をカラム文字列へ代入し更新
                If Not dtResult Is Nothing AndAlso dtResult.Rows.Count > 0 Then
                    ' The columns are overwritten only when the lookup returns rows, and only the
                    ' first row is used. Any further rows are ignored.
                    With SBR019_01_R
                        .Item("チーム番号") = dtResult.Rows(0)("チーム番号").ToString
                        .Item("チーム名") = dtResult.Rows(0)("チーム名").ToString
                        .Item("背番号") = dtResult.Rows(0)("背番号").ToString
                        .Item("氏名") = dtResult.Rows(0)("選手名").ToString
                        ' 打方 is first copied from the lookup's 左 column. GetUchikata below may
                        ' replace it.
                        .Item("打方") = dtResult.Rows(0)("左").ToString
                        ' 位置 is reset to empty so that the concatenation below starts fresh for
                        ' each row.
                        .Item("位置") = String.Empty

                        ' 基本情報対し結果を選手個人の守備位置を取得
                        dtResult2 = getPosition(Integer.Parse(SBR019_01_R("チーム番号").ToString), SBR019_01_R("背番号").ToString)
                        If Not dtResult2 Is Nothing AndAlso dtResult2.Rows.Count <> 0 Then
                            For iPos As Integer = 0 To dtResult2.Rows.Count - 1
                                ' Each position is appended after a space, so values A and B build
                                ' " A B". The Trim below then drops the leading space to give "A
                                ' B".
                                .Item("位置") = .Item("位置").ToString & " " & dtResult2.Rows(iPos)("位置").ToString
                            Next

                            .Item("位置") = Trim(.Item("位置").ToString)
                        End If

                        ' 基本情報対し結果を選手個人の打方投方を取得
                        dtResultschoolPlayerBaseInfo = GetUchikata(Integer.Parse(SBR019_01_R("チーム番号").ToString), SBR019_01_R("背番号").ToString)

                        ' When GetUchikata returns a row, its 打方 value replaces the one copied
                        ' from 左. Otherwise the earlier value stays.
                        If Not dtResultschoolPlayerBaseInfo Is Nothing AndAlso dtResultschoolPlayerBaseInfo.Rows.Count > 0 Then
                            SBR019_01_R("打方") = dtResultschoolPlayerBaseInfo.Rows(0)("打方").ToString
                        End If
                    End With
                End If
            Next SBR019_01_R
        End If

        ' 帳票へ渡すデータテーブル用のデータビュー作成し、ソート
        dv = dtTotalRecord.DefaultView
        ' The final order is rank, then team number, then 背番号. The dataset receives a copy in this
        ' order through ToTable.
        dv.Sort = "成績順位 ASC,チーム番号 ASC,背番号 ASC"

        ' レポートのプロパティ設定
        cr.PrintOptions.PaperOrientation = PaperOrientation.Landscape

        ' 取得したデータをデータセットに追加
        ds.dtSBR014.Merge(dv.ToTable)
        ' レポートに対してデータセットをセット
        cr.SetDataSource(ds)

        ' レポートの数式フィールドに値を設定
        NCCommon.SetFormulaFieldsText(cr, "期間", staDate & "～" & endDate) ' "期間"と言う数式フィールドに値をセット
        ' The period is staDate and endDate joined by ～, and the plate-appearance threshold is
        ' passed as text.
        NCCommon.SetFormulaFieldsText(cr, "規定打席", kiteiDasekiSu.ToString)         ' "規定打席"と言う数式フィールドに値をセット

        ' 帳票表示
        Dim frm As NCCommonLib.AbsReportPreview = New NCCommonLib.AbsReportPreview
        With frm
            .Text = "打撃・守備の記録（個人の通算成績）"
            ._cr = cr
            ._pdfFileName = "打撃・守備の記録（個人の通算成績）"
            ' ShowDialog blocks until the preview closes, so the form and the report are disposed
            ' only after the user has finished with them.
            .ShowDialog()
        End With
        frm.Dispose()

        cr.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' 選手の通算成績を取得
    ''' </summary>
    ''' <param name="taikaiNM">絞込情報:大会名</param>
    ''' <param name="teamNo">絞込情報:チーム名</param>
    ''' <param name="staDate">絞込情報:開始期間</param>
    ''' <param name="endDate">絞込情報:終了期間</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTotalRecordBatter(ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList, ByVal staDate As String, ByVal endDate As String, ByVal kiteiDasekiSu As Integer) As DataTable
        Dim ret As DataTable
        Using dao As New Dao_report
            ret = dao.GetTotalRecordBatter(taikaiNM, teamNo, staDate, endDate, kiteiDasekiSu)
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' This is the pitcher counterpart of PrintReport_SBR019_01 and follows the same flow. It
    ''' differs in three ways: it ranks by 防御率 in ascending order, passes "2" to the lookup, and
    ''' adds a numeric column for sorting by back number.
    ''' </summary>
    Friend Function PrintReport_SBR019_02(ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList, ByVal staDate As String, ByVal endDate As String, ByVal kiteiTokyuInning As Integer) As Boolean
        Dim cr As ReportClass = New SBR019_02Report ' レポート
        Dim ds As New dsListWork                    ' レポート用データセット
        Dim dtTotalRecord As DataTable = Nothing    ' レポート用データテーブル
        Dim dv As DataView                          ' レポート用データビュー
        Dim PreBougyoritsu As Double = 0            ' 成績順位用の前回防御率
        Dim getDataTable As DataTable               ' DBからの取得種類のデータ格納用作業用データテーブル

        ' データ取得
        getDataTable = GetTotalRecordPitcher(taikaiNM, teamNo, staDate, endDate, kiteiTokyuInning)

        ' データテーブルに新規項目を追加
        getDataTable.Columns.Add("成績順位", GetType(System.Int16))
        ' 背番号数値 holds the back number as Int16, so the final sort puts 9 before 10, where a text
        ' sort would put 10 first.
        getDataTable.Columns.Add("背番号数値", GetType(System.Int16))

        ' 新規項目にソート、設定
        dv = getDataTable.DefaultView
        ' Ascending order gives the lowest 防御率 rank 1. Ties share a rank, as in the batter report.
        dv.Sort = "防御率 ASC"
        dtTotalRecord = dv.ToTable

        ' データが取得できなかった場合
        If dtTotalRecord.Rows.Count = 0 Then
            Dim msg = _MessageProvider("E0042")
            msg.Show()
            cr.Dispose()
            Return False
        Else
            ' 成績取得前の初期処理
            ' 値をセット
            PreBougyoritsu = 0
            Dim i As Integer = 0            ' インデックス
            Dim seisekiJyuni As Integer = 1 ' 成績順位用

            ' 通算成績のデータ数分ループ
            For Each SBR019_02_R As DataRow In dtTotalRecord.Rows
                ' 成績順位を設定
                ' 前の通算成績と防御率が異なる場合
                If PreBougyoritsu <> Double.Parse(SBR019_02_R("防御率").ToString) Then
                    seisekiJyuni = i + 1
                    PreBougyoritsu = Double.Parse(SBR019_02_R("防御率").ToString)
                End If

                SBR019_02_R("成績順位") = seisekiJyuni

                ' インデックス繰上げ
                i += 1

                ' 通算成績用選手関連取得情報
                Dim dtResult As DataTable
                Dim dtResultschoolPlayerBaseInfo As DataTable

                ' 基本情報対し結果を情報の解析と取得(選手関連)
                dtResult = GetTotalRecordBatterByTotalRecordNo("2", SBR019_02_R("通算成績番号").ToString, taikaiNM, teamNo, staDate, endDate)

                ' 取得したチーム関連データの不足分をカラム文字列へ代入し更新
                If Not dtResult Is Nothing AndAlso dtResult.Rows.Count > 0 Then
                    With SBR019_02_R
                        .Item("チーム番号") = dtResult.Rows(0)("チーム番号").ToString
                        .Item("チーム名") = dtResult.Rows(0)("チーム名").ToString
                        .Item("投方") = dtResult.Rows(0)("左").ToString
                        .Item("氏名") = dtResult.Rows(0)("選手名").ToString
                        .Item("背番号") = dtResult.Rows(0)("背番号").ToString
                        ' Integer.Parse needs 背番号 to be all digits. A value such as an empty
                        ' string throws here.
                        .Item("背番号数値") = Integer.Parse(dtResult.Rows(0)("背番号").ToString)
                    End With
                End If

                ' 基本情報対し結果を情報の解析と取得(選手関連)
                dtResultschoolPlayerBaseInfo = GetNagekata(Integer.Parse(SBR019_02_R("チーム番号").ToString), SBR019_02_R("背番号").ToString)

                ' GetNagekata runs for every row, even when dtResult was empty, so チーム番号 must
                ' already parse as an integer. A returned 投方 replaces the value copied from 左.
                If Not dtResultschoolPlayerBaseInfo Is Nothing AndAlso dtResultschoolPlayerBaseInfo.Rows.Count > 0 Then
                    SBR019_02_R("投方") = dtResultschoolPlayerBaseInfo.Rows(0)("投方").ToString
                End If

            Next SBR019_02_R
        End If

        ' 帳票へ渡すデータテーブル用のデータビュー作成し、ソート
        dv = dtTotalRecord.DefaultView
        ' This sort uses the numeric back-number column instead of the text 背番号.
        dv.Sort = "成績順位 ASC,チーム番号 ASC,背番号数値 ASC"

        ' レポートのプロパティ設定
        cr.PrintOptions.PaperOrientation = PaperOrientation.Landscape

        ' 取得したデータをデータセットに追加
        ds.dtSBR012.Merge(dv.ToTable)
        ' レポートに対してデータセットをセット
        cr.SetDataSource(ds)

        ' レポートの数式フィールドに値を設定
        NCCommon.SetFormulaFieldsText(cr, "期間", staDate & "～" & endDate) ' "期間"と言う数式フィールドに値をセット
        NCCommon.SetFormulaFieldsText(cr, "規定投球イニング", kiteiTokyuInning.ToString)         ' "規定投球イニング"と言う数式フィールドに値をセット

        ' 帳票表示
        Dim frm As NCCommonLib.AbsReportPreview = New NCCommonLib.AbsReportPreview
        With frm
            .Text = "投手の記録（個人の通算成績）"
            ._cr = cr
            ._pdfFileName = "投手の記録（個人の通算成績）"
            .ShowDialog()
        End With
        frm.Dispose()

        cr.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' 選手の通算成績を取得
    ''' </summary>
    ''' <param name="taikaiNM">絞込情報:大会名</param>
    ''' <param name="teamNo">絞込情報:チーム名</param>
    ''' <param name="staDate">絞込情報:開始期間</param>
    ''' <param name="endDate">絞込情報:終了期間</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTotalRecordPitcher(ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList,
                                         ByVal staDate As String, ByVal endDate As String,
                                         ByVal kiteiTokyuInning As Integer) As DataTable
        Dim ret As DataTable
        Using dao As New Dao_report
            ret = dao.GetTotalRecordPitcher(taikaiNM, teamNo, staDate, endDate, kiteiTokyuInning)
        End Using
        Return ret
    End Function

    Friend Function GetTotalRecordBatterByTotalRecordNo(ByVal kbn As String, ByVal totalRecordNo As String,
                                                        ByVal taikaiNM As ArrayList, ByVal teamNo As ArrayList, ByVal staDate As String, ByVal endDate As String) As DataTable
        ' The batter report passes kbn "1" and the pitcher report passes "2". The four filters are
        ' forwarded unchanged.
        Dim ret As DataTable
        Using dao As New Dao_TSUSAN_SEISEKI
            ret = dao.FillByTotalRecordNo(kbn, totalRecordNo, taikaiNM, teamNo, staDate, endDate)
        End Using
        Return ret
    End Function

    Friend Function getPosition(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim ret As DataTable
        Using dao As New Dao_TSUSAN_SEISEKI
            ' The literal arguments here and in the two lookups below are fixed in this layer and
            ' are not exposed to callers.
            ret = dao.get_position_TsusanSeiseki(teamNo, backNo, 0)
        End Using
        Return ret
    End Function

    Private Function GetUchikata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim ret As DataTable
        Using dao As New Dao_TSUSAN_SEISEKI
            ' GetUchikata and GetNagekata call the same DAO method and differ only in the third
            ' argument, 1 versus 2.
            ret = dao.get_Uchikata_Nagekata_TsusanSeiseki(teamNo, backNo, 1, 0)
        End Using
        Return ret
    End Function

    Private Function GetNagekata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim ret As DataTable
        Using dao As New Dao_TSUSAN_SEISEKI
            ret = dao.get_Uchikata_Nagekata_TsusanSeiseki(teamNo, backNo, 2, 0)
        End Using
        Return ret
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Marks that Dispose has already run. There is nothing else to release, because each DAO is
    ''' disposed in its own Using block.
    ''' </summary>
    Private disposedValue As Boolean ' 重複する呼び出しを検出するには
    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Visual Basic によって追加されたコードは、破棄可能なパターンを正しく実装するために提供されています。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Skips finalization for the instance, as the standard dispose pattern does.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region
End Class
