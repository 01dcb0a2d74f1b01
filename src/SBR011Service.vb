' Builds and previews the 記録５号 Crystal report for the teams passed in. PrintReport pulls the rows
' through GetKirokuNo5Data and fills each row's 投方 by a per-player lookup in GetNagekata. It then
' copies the table into the typed dsListWork set that the report is bound to and shows the report
' in a modal preview window. The ByRef printing flag tells the caller whether the preview was
' opened.
Imports NC.Fx.Utilities.Message
Imports SoftBallScore.Dao_SENSHU_SEISEKI
Public Class SBR011Service : Implements IDisposable

#Region "Fields"
    ''' <summary>
    ''' Looked up by message ID; each empty-result path shows message E0042 through it.
    ''' </summary>
    Private _MessageProvider As New MessageProvider
#End Region

#Region "Methods"


#Region "Print Report"
    ''' <summary>
    ''' Print [記録５号]
    ''' </summary>
    Friend Function PrintReport(ByRef teamNo As ArrayList, ByRef printing As Boolean) As Boolean
        Dim cr As CrystalDecisions.CrystalReports.Engine.ReportClass = New SoftBallScore.SBR011Report
        Dim dsListWork As New dsListWork
        Dim dt_Uchikata_Nagekata As DataTable
        Dim dt_SBR011 As DataTable = Nothing

        'Get data
        dt_SBR011 = Me.GetKirokuNo5Data(teamNo)

        'add column for CR
        dt_SBR011.Columns.Add("見出1")
        If dt_SBR011.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printing = False
            cr.Dispose()
            Return False
        End If

        'fill data
        For i_dt_SBR011 As Integer = 0 To dt_SBR011.Rows.Count - 1
            dt_SBR011.Rows(i_dt_SBR011)("見出1") = "No."
            ' This makes one DAO round trip per row, and チーム番号 must parse as Integer or the loop
            ' throws. Only the first returned row is used, and 投方 keeps its queried value when the
            ' lookup finds nothing.
            dt_Uchikata_Nagekata = Me.GetNagekata(Integer.Parse(dt_SBR011.Rows(i_dt_SBR011)("チーム番号").ToString), dt_SBR011.Rows(i_dt_SBR011)("背番号").ToString)
            If dt_Uchikata_Nagekata IsNot Nothing AndAlso dt_Uchikata_Nagekata.Rows.Count > 0 Then
                dt_SBR011.Rows(i_dt_SBR011)("投方") = dt_Uchikata_Nagekata.Rows(0)("投方").ToString
            End If
        Next
        cr.PrintOptions.PaperOrientation = CrystalDecisions.[Shared].PaperOrientation.Landscape
        dsListWork.dtSBR011.Merge(dt_SBR011)
        cr.SetDataSource(dsListWork)

        If True Then
            Dim f As New NCCommonLib.AbsReportPreview
            With f
                .Text = "記録５号"
                ._cr = cr
                ._pdfFileName = "記録５号"
                printing = True
                .ShowDialog()
            End With
            f.Dispose()
        End If
        ' Disposed only after ShowDialog returns, since the modal preview uses the report until
        ' then.
        cr.Dispose()
        Return True
    End Function

    ''' <summary>
    ''' [記録５号]の結果を返します。
    ''' </summary>
    Friend Function GetKirokuNo5Data(ByRef teamNo As ArrayList) As DataTable
        Dim result As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            result = dao.GetKirokuNo5(teamNo)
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
#End Region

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
