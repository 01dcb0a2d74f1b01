Imports NC.Fx.Data

''' <summary>
''' Only reads the tournament-name master. Nothing is held between calls.
''' </summary>
Public Class SBR001Service
    Implements IDisposable

#Region " Methods "
    ''' <summary>
    ''' 大会名マスタデータを返す
    ''' </summary>
    ''' <history>
    ''' 　2009.07.14 新規作成
    ''' </history>
    Friend Function GetTaikaimeiData() As DataTable

        Dim dt As DataTable
        ' All rows come back. Callers that need the name take the first row themselves.
        Using dao As New Dao_TAIKAIMEI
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
        ' A repeat Dispose skips both branches and just sets the flag again.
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
