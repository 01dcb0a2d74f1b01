' Lists, inserts, updates and deletes through Dao_TTODOFUKEN. Three GetTodofukenList overloads are
' chosen by their arguments: none for the full ordered list, one Integer passed to FillByTokenno,
' or an Integer plus a name passed to FillbyHyojijyun_And_Name. Each call opens its own DAO. The
' three writes take the caller's FxTransaction, so whether insert, update and delete commit or
' roll back together is decided by the caller.
Imports NC.Fx.Data

''' <summary>
''' SBE008Service の概要の説明です
''' </summary>
Public Class SBE008Service
    Implements IDisposable


    Friend Function GetTodofukenList() As DataTable

        Using dao As New Dao_TTODOFUKEN()
            Return dao.FillAll_OrderBy_Hyojijyun_And_TokenNo
        End Using
    End Function

    Friend Function GetTodofukenList(ByVal tokenbango As Integer) As DataTable

        Using dao As New Dao_TTODOFUKEN()
            Return dao.FillByTokenno(tokenbango)
        End Using
    End Function

    ''' <summary>
    ''' hyojijyun and name are forwarded in the same order to the DAO.
    ''' </summary>
    Friend Function GetTodofukenList(ByVal hyojijyun As Integer, name As String) As DataTable

        Using dao As New Dao_TTODOFUKEN()
            Return dao.FillbyHyojijyun_And_Name(hyojijyun, name)
        End Using
    End Function

    ''' <summary>
    ''' The whole DataTable goes to the DAO; this layer picks no rows out of it.
    ''' </summary>
    Friend Sub insert(ByVal dt As DataTable _
                       , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_TTODOFUKEN(tran)
            dao.Insert(dt)
        End Using
    End Sub

    '更新処理
    Friend Sub update(ByVal dt As DataTable _
                       , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_TTODOFUKEN(tran)
            dao.Update(dt)
        End Using
    End Sub

    '削除処理
    Friend Sub delete(ByVal dt As DataTable _
                       , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_TTODOFUKEN(tran)
            dao.Delete(dt)
        End Using
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag so that a second Dispose call does nothing more.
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
