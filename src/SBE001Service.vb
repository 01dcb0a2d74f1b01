' Backs the editing of the 大会名称 master. It loads that master plus the 会場 and 役員 lists, inserts or
' updates a master row, updates the tie-break value in game info, records 通算成績 history and runs a
' 速報 update. The readers and Update_Sokuho build their DAO without a transaction. insert, update,
' updateGameInfo and insertHis pass the caller's FxTransaction to theirs, so that work commits or
' rolls back with the caller's other changes. Each DAO is disposed before its method returns.
Imports NC.Fx.Data
Public Class SBE001Service
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

#Region "参照データ"


    ''' <summary>大会名称マスタから項目取得</summary>
    ''' <returns>大会名称マスタのDataTable</returns>
    ''' <remarks></remarks>
    Friend Function GetTaikaiNmAndKiteisu() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TAIKAIMEI()

            ret = daoImp.FillAll()

        End Using

        Return ret
    End Function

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

    ''' <summary>審判記録員マスタから本部役員のリスト取得</summary>
    ''' <returns>役員リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetYakuinList(ByVal kbnCd As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SHINPAN_KIROKUIN()

            ' kbnCd goes straight to the kana-sorted query, with no check on its value.
            ret = daoImp.FillByKbnCdSortKana(kbnCd)

        End Using

        Return ret
    End Function

#End Region

#Region " 更新処理 "

    ''' <summary>大会名称マスタに登録</summary>
    ''' <param name="dr"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub insert(ByVal dr As DataRow, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TAIKAIMEI(tran)

            daoImp.Insert(dr)

        End Using
    End Sub
    ''' <summary>大会名称マスタを更新</summary>
    ''' <param name="dr"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub update(ByVal dr As DataRow, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TAIKAIMEI(tran)

            daoImp.Update(dr)

        End Using
    End Sub

    Friend Sub updateGameInfo(ByVal newTieBreak As Integer, ByVal tran As FxTransaction)

        Using DaoImp As New Dao_SHIAI_JYOHO(tran)

            ' newTieBreak is handed over as is. No range is checked here, and no game key is
            ' given, so the rows affected are chosen inside UpdateTieBreak.
            DaoImp.UpdateTieBreak(newTieBreak)

        End Using
    End Sub
#End Region


#Region " 通算成績情報 "
    Friend Function GetRecord() As DataTable

        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU_SEISEKI

            ret = daoImp.FillAllJoinTeamAndPlayer()

        End Using

        Return ret

    End Function

#End Region

#Region " insert " '通算成績情報履歴
    Friend Sub insertHis(ByVal syoriKbn As String, ByVal syoriNm As String, ByVal dt As DataTable, _
                                           ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            ' syoriKbn and syoriNm travel with dt to InsertHis on the caller's transaction.
            daoImp.InsertHis(syoriKbn, syoriNm, dt)

        End Using

    End Sub

#End Region
    Friend Sub Update_Sokuho()

        ' This DAO is built without an FxTransaction, unlike the writers above, so the update is
        ' not passed any transaction a caller holds.
        Using Dao As New Dao_SOKUHO

            Dao.Update_Senkou_Koukou_Shohai()

        End Using

    End Sub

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
