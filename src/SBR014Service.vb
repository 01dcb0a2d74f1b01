' Builds and previews the 記録６号順位別 report, ranking players by 打撃率 from highest to lowest.
' PrintReport reads the tournament table twice, once for its 大会名 and once for 規定打席, and stops with
' E0042 if either is missing. 規定打席 is then passed to GetKiroku6gou_Jyuniibetsu to fetch the rows
' to rank. Each ranked row is enriched with name, game count, positions and 打方 through per-row DAO
' lookups, re-sorted, merged into the typed dsListWork set and shown in a modal preview. A
' Try/Finally around the body disposes the report on every exit.
Imports NC.Fx.Utilities.Message
Imports SoftBallScore.Dao_SENSHU_SEISEKI
Imports SoftBallScore.Dao_report
Imports CrystalDecisions.CrystalReports.Engine
Imports SoftBallScore.Dao_TAIKAIMEI
Imports SoftBallScore.Dao_SENSHU

Public Class SBR014Service : Implements IDisposable

#Region "Fields"
    ''' <summary>
    ''' Indexed by message ID; every early exit in PrintReport shows E0042.
    ''' </summary>
    Private _MessageProvider As New MessageProvider
#End Region

#Region "Methods"

#Region "Print Report"
    ''' <summary>
    ''' Print [記録6号順位別]
    ''' </summary>
    Friend Function PrintReport(ByRef printcomplete As Boolean) As Boolean
        Dim cr As ReportClass = New SoftBallScore.SBR014Report
        ' Finally runs on each Return and on any exception, such as a failed Integer.Parse below,
        ' so the report is disposed in exactly one place.
        Try
        Dim dsListWork As New dsListWork
        Dim dt_SBR014_PLAY As DataTable = Nothing
        Dim dt_game_count As DataTable
        Dim dt_position As DataTable
        Dim dt_SENSYU_PLAY As DataTable = Nothing
        Dim dt_uchikata_nagekata As DataTable
        Dim kiteidaseki As String
        Dim taikaimei As String
        Dim dt_Taikaimei As New DataTable

        taikaimei = Me.GetTaikaimei
        ' GetTaikaimei gives String.Empty both when the table is empty and when 大会名 itself is
        ' empty, so either case stops the print.
        If String.IsNullOrEmpty(taikaimei.ToString) Then
            _MessageProvider("E0042").Show()
            printcomplete = False
            Return False
        End If
        ' A second read of the same table; its first row supplies 規定打席.
        dt_Taikaimei = Me.GetTaikaimeiData
        If dt_Taikaimei.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printcomplete = False
            Return False
        End If
        kiteidaseki = dt_Taikaimei.Rows(0)("規定打席").ToString

        ' 規定打席 must parse as Integer, or the exception leaves through the Finally block.
        Dim dt_SBR014_PLAY_ As DataTable = Me.GetKiroku6gou_Jyuniibetsu(Integer.Parse(kiteidaseki.ToString))
        ' These are Int16 columns, so the rank and the numeric 背番号 must fit that range.
        dt_SBR014_PLAY_.Columns.Add("成績順位", Type.GetType("System.Int16"))
        dt_SBR014_PLAY_.Columns.Add("背番号数値", Type.GetType("System.Int16"))
        Dim dv As DataView = dt_SBR014_PLAY_.DefaultView
        ' Highest 打撃率 first, so rank 1 is the best average.
        dv.Sort = "打撃率 DESC"
        dt_SBR014_PLAY = dv.ToTable
        If dt_SBR014_PLAY.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printcomplete = False
            Return False
        End If
        Dim dda_PLA As Double = 0

        Dim moveRank As Integer = 1
        Dim seqSoshiOnRank As Integer = 1

        ' Rows with equal 打撃率 share a rank, and the next distinct value skips ahead by row count.
        ' For example, averages .400, .350, .350, .300 get ranks 1, 2, 2, 4, since seqSoshiOnRank
        ' reaches 4 by the fourth row and is copied into moveRank only when the value changes. The
        ' comparison starts at 0, so a first row of 0 still gets rank 1.
        For i_dt_SBR014_PLAY As Integer = 0 To dt_SBR014_PLAY.Rows.Count - 1
            If dda_PLA <> Double.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("打撃率").ToString) Then
                moveRank = seqSoshiOnRank
                dda_PLA = Double.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("打撃率").ToString)
            End If

            dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("成績順位") = moveRank
            seqSoshiOnRank += 1

            'add column for CR
            dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("背番号数値") = Integer.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("背番号").ToString)
            dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("大会名") = taikaimei

            'Add column 氏名
            dt_SENSYU_PLAY = Me.GetSensyu(Integer.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("チーム番号").ToString), dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("背番号").ToString)
            If dt_SENSYU_PLAY IsNot Nothing AndAlso dt_SENSYU_PLAY.Rows.Count <> 0 Then
                dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("氏名") = dt_SENSYU_PLAY.Rows(0)("選手名").ToString
            End If

            '試合数計を取得
            dt_game_count = Me.GetGame_CountByTeam_AND_Personal(Integer.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("チーム番号").ToString), dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("背番号").ToString, Integer.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("区分").ToString))
            If dt_game_count IsNot Nothing AndAlso dt_game_count.Rows.Count <> 0 Then
                dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("試合数計") = Integer.Parse(dt_game_count.Rows(0)("試合数").ToString)
            End If

            '最新のポジションを取得
            dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("位置") = String.Empty
            dt_position = Me.getPosition(Integer.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("チーム番号").ToString), dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("背番号").ToString)
            If dt_position IsNot Nothing AndAlso dt_position.Rows.Count <> 0 Then
                For i_dt_position As Integer = 0 To dt_position.Rows.Count - 1
                    ' Each position is put in front of what is already there, followed by a space,
                    ' and nothing trims the result. For example, rows P then 1B give "P " and then
                    ' "1B P ".
                    dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("位置") = dt_position.Rows(i_dt_position)("位置").ToString & " " & dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("位置").ToString
                Next
            End If

            'Add column 打方 
            dt_uchikata_nagekata = Me.GetUchikata(Integer.Parse(dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("チーム番号").ToString), dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("背番号").ToString)
            If dt_uchikata_nagekata IsNot Nothing AndAlso dt_uchikata_nagekata.Rows.Count > 0 Then
                dt_SBR014_PLAY.Rows(i_dt_SBR014_PLAY)("打方") = dt_uchikata_nagekata.Rows(0)("打方").ToString
            End If
        Next

        Dim dvSort As DataView = dt_SBR014_PLAY.DefaultView
        ' Ranking was done on the 打撃率 order; this second sort groups by rank and orders ties by
        ' team and numeric 背番号.
        dvSort.Sort = "成績順位 ASC,チーム番号 ASC,背番号数値 ASC"

        cr.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.Landscape
        dsListWork.dtSBR014.Merge(dvSort.ToTable)
        cr.SetDataSource(dsListWork)

        'Set output param
        NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "規定打席", kiteidaseki)
        ' printcomplete is set True once the preview opens. On success the report is disposed only
        ' after the modal dialog closes.
        If True Then
            ' Using disposes the preview form once ShowDialog returns, ahead of the Finally that
            ' disposes the report.
            Using f As New NCCommonLib.AbsReportPreview
            With f
                .Text = "記録６号順位別"
                ._cr = cr
                ._pdfFileName = "記録６号順位別"
                printcomplete = True
                .ShowDialog()
            End With
            End Using
        End If
        Return True
        Finally
            cr.Dispose()
        End Try
    End Function
#End Region

    ''' <summary>
    ''' 大会名を取得
    ''' </summary>
    Private Function GetTaikaimei() As String
        ' An empty table gives String.Empty, otherwise only the first row's 大会名 is returned.
        ' GetTaikaimeiData must not return Nothing.
        Dim dt As DataTable = Me.GetTaikaimeiData
        If dt.Rows.Count = 0 Then
            Return String.Empty
        Else
            Return dt.Rows(0)("大会名").ToString
        End If
    End Function
    ''' <summary>
    ''' Get Data GetTaikaimei 
    ''' </summary>
    Friend Function GetTaikaimeiData() As DataTable
        Dim result As DataTable
        Using dao As New Dao_TAIKAIMEI
            result = dao.FillAll
        End Using
        Return result
    End Function
    ''' <summary>
    ''' Get Data V_SBR014_PLAY
    ''' </summary>
    Friend Function GetKiroku6gou_Jyuniibetsu(ByVal kiteidaseki As Integer) As DataTable
        Dim result As DataTable
        Using dao As New Dao_report
            result = dao.GetKiroku6gou_2(kiteidaseki)
        End Using
        Return result
    End Function

    ''' <summary>
    ''' Get Data SENSYU
    ''' </summary>
    Friend Function GetSensyu(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU
            ' PrintReport copies the first returned row's 選手名 into 氏名.
            result = dao.FillByTeamNo_BackNo(teamNo, backNo, "")
        End Using
        Return result
    End Function
    ''' <summary>
    ''' Get game count
    ''' </summary>
    Friend Function GetGame_CountByTeam_AND_Personal(ByRef teamNo As Integer, ByVal backNO As String, ByVal kbn As Integer) As DataTable
        Dim result As DataTable
        Using dao As New Dao_report
            result = dao.GetGameCountByTeam_AND_Personal(teamNo, backNO, kbn)
        End Using
        Return result
    End Function

    ''' <summary>
    ''' ポジションを取得
    ''' </summary>
    Friend Function getPosition(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            result = dao.get_position(teamNo, backNo, 0)
        End Using
        Return result
    End Function
    ''' <summary>
    ''' UCHIKATA_NAGEKATA Data Call
    ''' </summary>
    ''' <param name="teamNo">Team No</param>
    ''' <param name="backNo">back No</param>
    Private Function GetUchikata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ' Called with 1 and 0 as its last two arguments; PrintReport reads 打方 from the first
            ' returned row.
            result = dao.get_Uchikata_Nagekata(teamNo, backNo, 1, 0)
        End Using
        Return result
    End Function

#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。上記の Dispose(disposing As Boolean) にクリーンアップ コードを記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region


#End Region

#End Region


End Class
