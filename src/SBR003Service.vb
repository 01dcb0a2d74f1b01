' Reads team master rows and match-result tables and writes team standings, giving each task its
' own data-access object that lives for one call only. The read methods open their own objects,
' while UpdateJyuni runs its Dao_TEAM on the transaction the caller passes in.
Imports NC.Fx.Data

Public Class SBR003Service
    Implements IDisposable

#Region " Methods "
    ''' <summary>
    ''' チームマスタデータを返す
    ''' </summary>
    Friend Function GetTeamData() As DataTable

        Dim dt As DataTable
        Using dao As New Dao_TEAM
            dt = dao.FillAll()
        End Using
        Return dt

    End Function
#End Region

#Region " IDisposable Support "
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False        ' IDisposable

    Friend Function Get_Team_ChampionShip() As DataTable

        Dim dt As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            dt = dao.GetChampionship()
        End Using
        Return dt

    End Function

    ''' <summary>
    ''' Both team numbers are passed straight to Dao_SHIAI_JYOHO.Getthird_place; no check is made
    ''' here that they differ or exist.
    ''' </summary>
    Friend Function Get_Team_third_place(ByVal no1TeamNo As Integer, ByVal no2TeamNo As Integer) As DataTable

        Dim dt As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            dt = dao.Getthird_place(no1TeamNo, no2TeamNo)
        End Using
        Return dt

    End Function

    Friend Sub UpdateJyuni(ByVal teamNo As ArrayList, ByVal tran As FxTransaction)

        ' Building Dao_TEAM on tran places the update inside the caller's transaction. This method
        ' neither commits nor rolls back, so the caller decides whether the change stands.
        Using dao As New Dao_TEAM(tran)
            dao.UpdateJyuni(teamNo)
        End Using

    End Sub

    ' このコードは、破棄可能なパターンを正しく実装するために Visual Basic によって追加されました。
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Me.disposedValue = False Then
            If disposing Then
                ' 他の状態を解放します (マネージ オブジェクト)。
            End If

            ' 共有のアンマネージ リソースを解放します。
        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Visual Basic によって追加されたコードは、破棄可能なパターンを正しく
    ' 実装を利用できるようにするものです。
    Public Sub Dispose() Implements IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ
        ' コードを上のメソッド Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region
End Class
