Imports NC.Fx.Data
Public Class SBE003Service
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには
#Region "参照データ"


    ''' <summary>審判記録員マスタから本部役員のリスト取得</summary>
    ''' <returns>役員リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetYakuinList(ByVal kbnCd As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SHINPAN_KIROKUIN()

            ret = daoImp.FillByKbnCd(kbnCd)

        End Using

        Return ret
    End Function

    ''' <summary>審判記録員マスタから全役員のリスト取得</summary>
    ''' <returns>役員リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetYakuinList_Excel() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SHINPAN_KIROKUIN()

            ret = daoImp.FillAll_Excel()

        End Using

        Return ret
    End Function

#End Region

#Region "更新処理"

#Region " insert "
    ''' <summary>
    ''' 役員登録
    ''' </summary>
    ''' <param name="KbnCd"></param>
    ''' <param name="YakuinNm"></param>
    ''' <param name="YakuinNmKana"></param>
    ''' <param name="DispNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub insert(ByVal KbnCd As Integer, ByVal YakuinNm As String, ByVal YakuinNmKana As String, ByVal DispNo As Integer, ByVal tran As FxTransaction, ByVal eng_nm As String)

        Using daoImp As New Dao_SHINPAN_KIROKUIN(tran)

            daoImp.Insert(KbnCd, YakuinNm, YakuinNmKana, DispNo, eng_nm)

        End Using
    End Sub
#End Region

#Region " update "
    ''' <summary>
    ''' 審判記録員マスタ更新
    ''' </summary>
    ''' <param name="dt"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub update(ByVal dt As DataTable, ByVal tran As FxTransaction)

        ' The whole table goes to the DAO in one call, inside tran.
        Using daoImp As New Dao_SHINPAN_KIROKUIN(tran)

            daoImp.Update(dt)

        End Using
    End Sub
#End Region

#Region " delete "

    ''' <summary>
    ''' 審判記録員マスタ削除
    ''' </summary>
    ''' <param name="Seq"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub delete(ByVal Seq As String, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SHINPAN_KIROKUIN(tran)

            daoImp.Delete(Seq)

        End Using

    End Sub

#End Region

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
