' Reads and rewrites a record table through Dao_TKIROKU_SHIN, opening one DAO per call so it is
' disposed when the call ends. The two reads return either all rows or the rows for one kbn. The
' write clears the table and reinserts the rows inside the caller's transaction, and leaves commit
' to the caller.
Imports NC.Fx.Data

Public Class SBR018Service
    Implements IDisposable

    Friend Function GetNewRecord() As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TKIROKU_SHIN
            ret = dao.FillAll()
        End Using
        Return ret
    End Function

    Friend Function GetNewRecord(ByVal kbn As Integer) As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TKIROKU_SHIN
            ret = dao.FillByKbn(kbn)
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 記録テーブルのデータを削除後追加
    ''' </summary>
    ''' <param name="dt">データテーブル</param>
    ''' <param name="tran">DB接続トランザクション</param>
    ''' <remarks></remarks>
    Friend Sub deleteInsertLoop(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_TKIROKU_SHIN(tran)
            dao.Delete()
            ' An empty dt makes the range 0 To -1, so no Insert runs and only the Delete takes
            ' effect.
            For i As Integer = 0 To dt.Rows.Count - 1
                dao.Insert(dt.Rows(i))
            Next
        End Using
    End Sub

#Region "IDisposable Support"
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
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region
End Class
