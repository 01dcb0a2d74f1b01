Imports NC.Fx.Data

''' <summary>
''' Only reads the full team master. No connection or state is kept between calls.
''' </summary>
Public Class SBR002Service
    Implements IDisposable

#Region " Methods "
    ''' <summary>
    ''' チームマスタデータを返す
    ''' </summary>
    ''' <history>
    ''' 　2009.06.12 新規作成
    ''' 　2009.08.19 大会名処理削除
    ''' </history>
    Friend Function GetTeamData() As DataTable

        Dim dt As DataTable
        ' The DAO is scoped to this fetch. The returned table is used after it is disposed.
        Using dao As New Dao_TEAM
            dt = dao.FillAll()
        End Using
        Return dt

    End Function
#End Region

#Region " IDisposable Support "
    ' 重複する呼び出しを検出するには
    Private disposedValue As Boolean = False        ' IDisposable


    ' このコードは、破棄可能なパターンを正しく実装するために Visual Basic によって追加されました。
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Me.disposedValue = False Then
            If disposing Then
                ' 他の状態を解放します (マネージ オブジェクト)。
            End If

            ' 共有のアンマネージ リソースを解放します。
        End If
        ' Repeat calls to Dispose change nothing beyond this flag.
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
