' Builds and previews the 記録５号順位別 report, ranking players by 防御率 for a given 規定投球イニング value.
' PrintReport loads rows via GetKirokuNo5_2Data, sorts them ascending by 防御率 and assigns tied
' ranks in a single pass. It fills 背番号数値 and 投方 per row, then re-sorts for the report and binds
' the result to the typed dsListWork set. The 規定投球イニング value is also handed to the report as
' formula text before the modal preview opens.
Imports NC.Fx.Utilities.Message
Imports SoftBallScore.Dao_report
Imports SoftBallScore.Dao_Taikaimei
Imports SoftBallScore.Dao_SENSHU_SEISEKI
Imports CrystalDecisions.CrystalReports.Engine

Public Class SBR012Service : Implements IDisposable

#Region "Fields"
    Private _MessageProvider As New MessageProvider
#End Region

#Region "Methods"


#Region "Print Report"
    ''' <summary>
    ''' Print 記録５号順位別
    ''' </summary>
    Friend Function PrintReport(ByVal kiteiTokyuInning As Integer, ByRef printing As Boolean) As Boolean
        Dim cr As ReportClass = New SoftBallScore.SBR012Report
        Dim dsListWork As New dsListWork
        Dim dt_SBR012 As DataTable = Nothing
        Dim dt As DataTable = Me.GetKirokuNo5_2Data(kiteiTokyuInning)
        Dim dt_UchikataNagekata As DataTable
        ' Both new columns are Int16, so ranks and 背番号 values must stay within that range or the
        ' assignment fails.
        dt.Columns.Add("成績順位", Type.GetType("System.Int16"))
        dt.Columns.Add("背番号数値", Type.GetType("System.Int16"))

        Dim dv As DataView = dt.DefaultView
        dv.Sort = "防御率 ASC"
        ' ToTable materialises the sorted order so the ranking loop below can walk rows by index
        ' in 防御率 order.
        dt_SBR012 = dv.ToTable
        If dt_SBR012.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printing = False
            cr.Dispose()
            Return False
        End If
        Dim kiteiTokyuInning_Pre As Double = 0

        Dim tempKisouMoveRankSeq As Integer = 1
        Dim seqSoshiOnRank As Integer = 1

        ' Ties share a rank, and the next distinct value takes its row position. For example, 防御率
        ' values 1.5, 1.5, 2.0 get ranks 1, 1, 3, because seqSoshiOnRank counts rows (1, 2, 3) and
        ' is copied into the rank only when the value changes. The starting comparison value is 0,
        ' so a first row with 防御率 0 keeps the initial rank 1. Each row's 防御率 must parse as Double.
        For i_dt_SBR012_rank As Integer = 0 To dt_SBR012.Rows.Count - 1
            If kiteiTokyuInning_Pre <> Double.Parse(dt_SBR012.Rows(i_dt_SBR012_rank)("防御率").ToString) Then
                tempKisouMoveRankSeq = seqSoshiOnRank
                kiteiTokyuInning_Pre = Double.Parse(dt_SBR012.Rows(i_dt_SBR012_rank)("防御率").ToString)
            End If

            dt_SBR012.Rows(i_dt_SBR012_rank)("成績順位") = tempKisouMoveRankSeq
            seqSoshiOnRank += 1

            'add column for CR
            dt_SBR012.Rows(i_dt_SBR012_rank)("背番号数値") = Integer.Parse(dt_SBR012.Rows(i_dt_SBR012_rank)("背番号").ToString)

            'Add column 投方
            dt_UchikataNagekata = Me.GetNagekata(Integer.Parse(dt_SBR012.Rows(i_dt_SBR012_rank)("チーム番号").ToString), dt_SBR012.Rows(i_dt_SBR012_rank)("背番号").ToString)
            If dt_UchikataNagekata IsNot Nothing AndAlso dt_UchikataNagekata.Rows.Count > 0 Then
                dt_SBR012.Rows(i_dt_SBR012_rank)("投方") = dt_UchikataNagekata.Rows(0)("投方").ToString
            End If
        Next
        Dim dvSort As DataView = dt_SBR012.DefaultView
        ' Rank first, then team, then numeric 背番号 to order players within a shared rank.
        dvSort.Sort = "成績順位 ASC,チーム番号 ASC,背番号数値 ASC"

        cr.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.Landscape
        dsListWork.dtSBR012.Merge(dvSort.ToTable)
        cr.SetDataSource(dsListWork)

        'Set output param
        NCCommonLib.NCCommon.SetFormulaFieldsText(cr, "規定投球イニング", kiteiTokyuInning.ToString)

        If True Then
            Dim f As New NCCommonLib.AbsReportPreview
            With f
                .Text = "記録５号順位別"
                ._cr = cr
                ._pdfFileName = "記録５号順位別"
                printing = True
                .ShowDialog()
            End With
            f.Dispose()
        End If
        cr.Dispose()
        Return True
    End Function
#End Region

    ''' <summary>
    ''' [記録５号2]の結果を返します。
    ''' </summary>
    Friend Function GetKirokuNo5_2Data(ByRef kiteiTokyuInning As Integer) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            result = dao.GetKirokuNo5_2(kiteiTokyuInning)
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
    ''' Get Data UCHIKATA_NAGEKATA
    ''' </summary>
    Private Function GetNagekata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            result = dao.get_Uchikata_Nagekata(teamNo, backNo, 2, 0)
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
