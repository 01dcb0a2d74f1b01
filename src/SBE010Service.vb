' Reads grouped totals from Dao_TSUSAN_SEISEKI and changes or removes them one DataRow at a time,
' using Dao_SENSHU to look up a player by team name and back number. Every write takes one DataRow
' plus the caller's FxTransaction and opens a fresh DAO. A loop over many rows therefore builds
' and disposes one DAO per row, while all of them share the caller's transaction.
Imports NC.Fx.Data

''' <summary>
''' SBE010Service の概要の説明です
''' </summary>
Public Class SBE010Service
    Implements IDisposable

    '-------------------------------------------------------------
    '集計結果データテーブル

    Friend Function GetnTotalRecord() As DataTable
        ' Returns the DAO's grouped result as is; no further grouping or sorting happens here.
        Using dao As New Dao_TSUSAN_SEISEKI
            Return dao.GroupByTaikaiNmAndTeamNmAndBackNoAndPlayerNm()
        End Using
    End Function

    ''' <summary>
    ''' dr, totalRecordNo and plaer_NM all reach UpdateTotalRecordNo unchanged.
    ''' </summary>
    Friend Sub update(ByVal dr As DataRow, totalRecordNo As String, plaer_NM As String, _
                      tran As FxTransaction)
        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            dao.UpdateTotalRecordNo(dr, totalRecordNo, plaer_NM)   'add 20150825 PLAYER_NOと指定メンバー選択追加で変更
        End Using
    End Sub

    Friend Sub Delete_Tsusan_Seiseki(ByVal dr As DataRow, totalRecordNo As String, tran As FxTransaction)
        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            ' Only dr is handed to the DAO, so the row must hold whatever key values
            ' Delete_Tsusan_seiseki reads.
            dao.Delete_Tsusan_seiseki(dr)
        End Using
    End Sub

    Friend Sub Delete_Tsusan_Seiseki_Rireki(ByVal dr As DataRow, totalRecordNo As String, tran As FxTransaction)
        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            ' Same pattern as Delete_Tsusan_Seiseki, but against Delete_Tsusan_seiseki_Rireki;
            ' both accept the same tran, so a caller can remove both under one transaction.
            dao.Delete_Tsusan_seiseki_Rireki(dr)
        End Using
    End Sub

    Friend Sub Update_Tsusan_seiseki_Rireki(ByVal dr As DataRow, totalRecordNo As String, Tsusan_NO As String, tran As FxTransaction)
        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            ' Passes dr and Tsusan_NO to the DAO.
            dao.update_Tsusan_seiseki_Rireki(dr, Tsusan_NO)
        End Using
    End Sub

    ''' <summary>
    ''' Both keys are Strings, including Back_no, and go to FillByTeamNM_BackNo as given.
    ''' </summary>
    Friend Function get_Player_Name(ByVal Team_NM As String, ByVal Back_no As String) As DataTable
        Using dao As New Dao_SENSHU()
            Return dao.FillByTeamNM_BackNo(Team_NM, Back_no)
        End Using
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag so that repeat calls pass through.
    ''' </summary>
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' このコードは、破棄可能なパターンを正しく実装できるように Visual Basic によって追加されました。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
End Class
