' Reads the 会場 master as all rows, an Excel-oriented set, or the rows matching a name, and
' replaces its whole contents. deleteInsert is the one writer: it clears the table, calls
' ResetAutoNumber for 会場番号 and inserts the new rows, through two DAOs that share the caller's
' FxTransaction.
Imports NC.Fx.Data
Public Class SBE002Service
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

#Region "参照データ"
    ''' <summary>会場マスタから会場のリスト取得</summary>
    ''' <returns>会場リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetKaijyoList() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_KAIJYO()

            ret = daoImp.FillAll()

        End Using

        Return ret
    End Function

    ''' <summary>会場マスタから会場のリスト取得</summary>
    ''' <returns>会場リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetKaijyoListAll_Excel() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_KAIJYO()

            ret = daoImp.FillAll_Excel()

        End Using

        Return ret
    End Function

    ''' <summary>
    ''' This overload of GetKaijyoList filters by KaijyoNm; the parameterless one returns every row.
    ''' </summary>
    Friend Function GetKaijyoList(ByVal KaijyoNm As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_KAIJYO()

            ret = daoImp.FillByKaijyoNm(KaijyoNm)

        End Using

        Return ret
    End Function
#End Region

#Region " deleteInsert "

    Friend Sub deleteInsert(ByVal dt As DataTable, ByVal tran As FxTransaction)

        Using daoImp As New Dao_KAIJYO(tran)

            daoImp.DeleteAll()

            ' With an empty dt the table stays empty and no reset is called. A Nothing dt throws
            ' here after DeleteAll has already run, so only the caller's rollback undoes that
            ' delete.
            If dt.Rows.Count > 0 Then

                Using daoAcx As New Dao_Export(tran)

                    ' The reset comes after the delete and before the insert, so it sees an empty
                    ' table, and the rows in dt are the first ones written after it.
                    daoAcx.ResetAutoNumber("会場", "会場番号")

                End Using

                daoImp.InsertAll(dt)

            End If
        End Using

    End Sub

#End Region


#Region "IDisposable"
    ' Visual Basic のこのコードは、破棄可能パターンを正しく実装するために追加されます。
    ' このコードをここに変更しないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入れます。
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
                ' ここでマネージ リソースを解放します。
            End If

        End If
        Me.disposedValue = True
    End Sub


    Public Sub Dispose() Implements IDisposable.Dispose
        ' この変更は絶対にしないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入れてください。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region


End Class
