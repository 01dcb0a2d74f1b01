' Wraps Dao_nkaisen with four GetnkaisenList overloads and table-based insert, update and delete.
' Overload resolution picks the query from the argument list: none, a kbn String, an Integer plus
' kbn, or an Integer, a name and kbn. kbn therefore filters every read except the no-argument one.
' Reads open a DAO without a transaction, while writes pass along the caller's FxTransaction.
Imports NC.Fx.Data

''' <summary>
''' SBE009Service の概要の説明です
''' </summary>
Public Class SBE009Service
    Implements IDisposable

    ''' <summary>
    ''' FillAll applies no kbn filter, unlike the other three overloads.
    ''' </summary>
    Friend Function GetnkaisenList() As DataTable

        Using dao As New Dao_nkaisen()
            Return dao.FillAll
        End Using
    End Function

    Friend Function GetnkaisenList(ByVal kbn As String) As DataTable

        Using dao As New Dao_nkaisen()
            Return dao.FillByKbn(kbn)
        End Using
    End Function

    ''' <summary>
    ''' The Integer nkaisen is passed as the key together with kbn.
    ''' </summary>
    Friend Function GetnkaisenList(ByVal nkaisen As Integer, ByVal kbn As String) As DataTable

        Using dao As New Dao_nkaisen()
            Return dao.FillbyNkaiNo(nkaisen, kbn)
        End Using
    End Function

    ''' <summary>
    ''' Arguments reach FillbyHyojijyun_And_Name in the same order, hyojijyun, name, kbn.
    ''' </summary>
    Friend Function GetnkaisenList(ByVal hyojijyun As Integer, name As String, ByVal kbn As String) As DataTable

        Using dao As New Dao_nkaisen()
            Return dao.FillbyHyojijyun_And_Name(hyojijyun, name, kbn)
        End Using
    End Function


    Friend Sub insert(ByVal dt As DataTable _
                      , ByVal tran As FxTransaction _
                     )
        ' dt goes to the DAO whole under the caller's transaction; no rows are filtered here.
        Using dao As New Dao_nkaisen(tran)
            dao.Insert(dt)
        End Using
    End Sub

    '更新処理
    Friend Sub update(ByVal dt As DataTable _
                      , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_nkaisen(tran)
            dao.Update(dt)
        End Using
    End Sub

    '削除処理
    Friend Sub delete(ByVal dt As DataTable _
                      , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_nkaisen(tran)
            dao.Delete(dt)
        End Using
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag; no resources are held.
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
