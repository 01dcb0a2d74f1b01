' Gives callers the rows for a single team number, from either the team table or the player table.
' Each call creates a data-access object inside a Using block and returns the DataTable it fills
' once that object is disposed. Apart from the dispose flag nothing is stored, so calls are
' independent and may come in any order.
Imports NC.Fx.Data

Public Class SBP002Service
    Implements IDisposable

#Region " IDisposable Support "
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False        ' IDisposable
#End Region

#Region " Methods "

    ''' <summary>
    ''' チームデータを返す。
    ''' </summary>
    ''' <param name="teamNo">取得するチーム番号</param>
    ''' <history>
    ''' 　2009.09.26 キー情報取得処理削除
    ''' </history>
    Friend Function GetTeamList(ByVal teamNo As Integer) As DataTable

        Dim dt As DataTable
        Using dao As New Dao_TEAM
            dt = dao.FillByTeamNo(teamNo)
        End Using
        Return dt

    End Function

    ''' <summary>
    ''' An omitted sortItem arrives as an empty string; it is not checked here but forwarded as is
    ''' to Dao_SENSHU.FillByTeamNo.
    ''' </summary>
    Friend Function GetPlayerList(ByVal teamNo As Integer, Optional ByVal sortItem As String = "") As DataTable

        Dim dt As DataTable
        Using dao As New Dao_SENSHU
            dt = dao.FillByTeamNo(teamNo, sortItem)
        End Using
        Return dt

    End Function

#End Region

#Region " IDisposable Support "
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
