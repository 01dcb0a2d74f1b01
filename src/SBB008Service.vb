' Clears a whole table and, when a column is named, calls ResetAutoNumber for it, or calls
' ResetAutoNumber alone, with each call made through a Dao_Import bound to the caller's
' FxTransaction. The class keeps no data between calls; each DAO lives for one Using block.
Option Strict On
Imports NC.Fx.Data
Public Class SBB008Service
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    Friend Sub delete(ByVal tblNM As String, ByVal resetField As String, ByVal tran As FxTransaction)
        Using DaoImp As New Dao_Import(tran)

            DaoImp.Delete(tblNM, "")

            ' An empty resetField skips the reset, so a table can be cleared without touching that
            ' column. The reset runs after Delete, on the same transaction-bound DAO.
            If resetField <> String.Empty Then

                Using DaoACX As New Dao_Import()

                    DaoImp.ResetAutoNumber(tblNM, resetField)
                End Using
            End If
        End Using

    End Sub
    Friend Function ResetAutoNumber(ByVal tblNM As String, ByVal columnNM As String, _
                                    ByVal tran As FxTransaction) As Integer
        Dim ret As Integer
        Using DaoImp As New Dao_Import(tran)

            ret = DaoImp.ResetAutoNumber(tblNM, columnNM)

        End Using

        Return ret
    End Function
    ' Visual Basic のこのコードは、破棄可能パターンを正しく実装するために追加されます。
    ' このコードをここに変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入れます。
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' ここでマネージ リソースを解放します。
            End If

        End If
        ' disposedValue is set on every call, whether or not disposing is True; nothing else is
        ' released, because each DAO is disposed by its own Using block.
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' この変更は絶対にしないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入れてください。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
