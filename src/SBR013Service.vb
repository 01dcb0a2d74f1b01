' Builds and previews the 記録６号 report for the given teams and iTYPE. PrintReport loads the play
' rows via GetKiroku6gou and reads the 大会名 once through GetTaikaimei. For every row it then calls
' four lookups (player name, game count, positions, 打方), each creating and disposing its own DAO.
' The enriched table is merged into the typed dsListWork set, bound to the report and shown in a
' modal preview, and printcomplete tells the caller whether that preview opened.
Imports NC.Fx.Utilities.Message
Imports SoftBallScore.Dao_SENSHU_SEISEKI
Imports SoftBallScore.Dao_report
Imports SoftBallScore.Dao_TAIKAIMEI
Imports SoftBallScore.Dao_SENSHU

Public Class SBR013Service : Implements IDisposable

#Region "Fields"
    ''' <summary>
    ''' Indexed by message ID; E0042 is shown when the query returns no rows.
    ''' </summary>
    Private _MessageProvider As New MessageProvider
#End Region

#Region "Methods"


#Region "Print Report"
    ''' <summary>
    ''' Print [記録6号]
    ''' </summary>
    Friend Function PrintReport(ByRef teamNo As ArrayList, ByRef printcomplete As Boolean, ByVal iTYPE As String) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass = New SoftBallScore.SBR013Report
        Dim dsListWork As New dsListWork
        Dim dt_game_count As DataTable
        Dim dt_position As DataTable
        Dim dt_uchikata As DataTable
        Dim SENSYU_PLAY_tbl As DataTable = Nothing
        Dim Taikaimei_tmp As String

        'Get Data
        Dim SBR013_PLAY_tbl As DataTable = Me.GetKiroku6gou(teamNo, iTYPE)
        ' The column is added before the empty check, so GetKiroku6gou must return a table rather
        ' than Nothing.
        SBR013_PLAY_tbl.Columns.Add("見出1")
        If SBR013_PLAY_tbl.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printcomplete = False
            cr.Dispose()
            Return False
        End If
        ' Read once outside the loop and written into every row's 大会名; it is String.Empty when the
        ' tournament table has no rows.
        Taikaimei_tmp = Me.GetTaikaimei

        For i_dt_SBR013_PLAY_tbl As Integer = 0 To SBR013_PLAY_tbl.Rows.Count - 1
            ' 見出1ーを設定する
            SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("見出1") = "No."
            SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("大会名") = Taikaimei_tmp

            ' チーム番号 and 背番号 key all lookups in this loop, and チーム番号 must parse as Integer. 氏名
            ' keeps its queried value if no player row matches.
            SENSYU_PLAY_tbl = Me.GetSensyu(Integer.Parse(SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("チーム番号").ToString), SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("背番号").ToString)
            If SENSYU_PLAY_tbl IsNot Nothing AndAlso SENSYU_PLAY_tbl.Rows.Count <> 0 Then
                SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("氏名") = SENSYU_PLAY_tbl.Rows(0)("選手名").ToString
            End If
            ' 区分 must also parse as Integer, and the first row's 試合数 becomes 試合数計.
            dt_game_count = Me.GetGame_CountByTeam_AND_Personal(Integer.Parse(SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("チーム番号").ToString), SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("背番号").ToString, Integer.Parse(SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("区分").ToString))
            If dt_game_count IsNot Nothing AndAlso dt_game_count.Rows.Count <> 0 Then
                SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("試合数計") = Integer.Parse(dt_game_count.Rows(0)("試合数").ToString)
            End If

            ' Cleared first because the loop below appends to it. Positions are joined with a
            ' leading space each and then trimmed, so rows P and 1B give " P", then " P 1B", then
            ' "P 1B". When no positions come back, the column stays empty.
            SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("位置") = String.Empty
            dt_position = Me.getPosition(Integer.Parse(SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("チーム番号").ToString), SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("背番号").ToString)
            If dt_position IsNot Nothing AndAlso dt_position.Rows.Count <> 0 Then
                For i_dt_position As Integer = 0 To dt_position.Rows.Count - 1
                    SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("位置") = SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("位置").ToString & " " & dt_position.Rows(i_dt_position)("位置").ToString
                Next
                SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("位置") = Trim(SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("位置").ToString)
            End If

            ' Only the first returned row's 打方 is used, and the column keeps its queried value
            ' when nothing matches.
            dt_uchikata = Me.GetUchikata(Integer.Parse(SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("チーム番号").ToString), SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("背番号").ToString)
            If dt_uchikata IsNot Nothing AndAlso dt_uchikata.Rows.Count > 0 Then
                SBR013_PLAY_tbl.Rows(i_dt_SBR013_PLAY_tbl)("打方") = dt_uchikata.Rows(0)("打方").ToString
            End If
        Next

        cr.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.Landscape
        dsListWork.dtSBR013.Merge(SBR013_PLAY_tbl)
        cr.SetDataSource(dsListWork)
        If True Then
            Dim f As New NCCommonLib.AbsReportPreview
            With f
                .Text = "記録６号"
                ._cr = cr
                ._pdfFileName = "記録６号"
                printcomplete = True
                .ShowDialog()
            End With
            f.Dispose()
        End If
        ' Disposed only after ShowDialog returns, because the modal preview keeps using the report
        ' until it closes.
        cr.Dispose()
        Return True
    End Function
#End Region

    ''' <summary>
    ''' An empty table gives String.Empty, otherwise the first row's 大会名 is returned and later rows
    ''' are ignored. GetTaikaimeiData must not return Nothing.
    ''' </summary>
    Private Function GetTaikaimei() As String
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
    ''' Get Data V_SBR013_PLAY
    ''' </summary>
    Friend Function GetKiroku6gou(ByVal teamNo As ArrayList, ByVal iTYPE As String) As DataTable
        Dim result As DataTable
        Using dao As New Dao_report
            result = dao.GetKiroku6gou(teamNo, iTYPE)
        End Using
        Return result
    End Function
    ''' <summary>
    ''' Get Data SENSYU
    ''' </summary>
    Friend Function GetSensyu(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU
            ' PrintReport reads the first row of this result as the player's 選手名.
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
