' Maintains the player master and the rows that refer to a player by team and back number. The
' readers return all players, one team's players, one player by team and back number or by 通算成績
' number, and the matching 打順票, 選手成績 and 速報 rows. The writers insert, update or delete a player
' and carry a back-number change into 選手成績, 速報 and both 打順票 sets. Writers pass the caller's
' FxTransaction to a DAO created in a Using block; readers create theirs without one.
Imports NC.Fx.Data
Public Class SBE005Service
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

#Region "参照データ"

    ''' <summary>選手マスタから全選手のリスト取得</summary>
    ''' <returns>選手リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerListAll() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU()

            ret = daoImp.FillAll()

        End Using

        Return ret
    End Function

    ''' <summary>選手マスタから全選手のリスト取得</summary>
    ''' <returns>選手リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerListAll_Excel() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU()

            ret = daoImp.FillAll_Excel()

        End Using

        Return ret
    End Function


    ''' <summary>選手マスタから指定チームの選手のリスト取得<br />
    ''' デフォルトはソートなし</summary>
    ''' <param name="teamNo"></param>
    ''' <param name="sortItem"></param>
    ''' <returns>選手リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerList(ByVal teamNo As Integer, Optional ByVal sortItem As String = "") As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU()

            ret = daoImp.FillByTeamNo(teamNo, sortItem)

        End Using

        Return ret
    End Function

    ''' <summary>選手マスタから指定チーム・背番号の選手のリスト取得<br />
    ''' デフォルトはソートなし</summary>
    ''' <param name="teamNo"></param>
    ''' <param name="backNo"></param>
    ''' <param name="sortItem"></param>
    ''' <returns>選手リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayer(ByVal teamNo As Integer, ByVal backNo As String, _
                              Optional ByVal sortItem As String = "") As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU()

            ' sortItem is passed through to FillByTeamNo_BackNo unchanged, with the same default
            ' as GetPlayerList.
            ret = daoImp.FillByTeamNo_BackNo(teamNo, backNo, sortItem)

        End Using

        Return ret
    End Function


    ''' <summary>選手マスタから指定通算成績Noの選手のリスト取得</summary>
    ''' <param name="teamNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerByTotalRecordNo(ByVal teamNo As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU()

            ' The argument named teamNo is handed to FillByTotalRecordNo, so it carries a
            ' total-record number, not a team number.
            ret = daoImp.FillByTotalRecordNo(teamNo)

        End Using

        Return ret
    End Function


    ''' <summary>選手相当の打順票のリスト取得</summary>
    ''' <param name="TeamNo"></param>
    ''' <param name="BackNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetDajyunhyo(ByVal TeamNo As Integer, ByVal BackNo As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TDAJYUNHYO()

            ' With GetPlayerResult and GetSokuho below, this reads each dependent table by the
            ' same TeamNo and BackNo pair. A back-number change has to reach each of these tables.
            ret = daoImp.FillByTeamNoAndBackNo(TeamNo, BackNo)

        End Using

        Return ret
    End Function

    ''' <summary>選手相当の選手成績情報のリスト取得</summary>
    ''' <param name="TeamNo"></param>
    ''' <param name="BackNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerResult(ByVal TeamNo As Integer, ByVal BackNo As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU_SEISEKI()

            ret = daoImp.FillByTeamNoAndBackNo(TeamNo, BackNo)

        End Using

        Return ret
    End Function

    ''' <summary>選手相当の速報得点のリスト取得</summary>
    ''' <param name="TeamNo"></param>
    ''' <param name="BackNo"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetSokuho(ByVal TeamNo As Integer, ByVal BackNo As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SOKUHO()

            ret = daoImp.FillByTeamNoAndBackNo(TeamNo, BackNo)

        End Using

        Return ret
    End Function

    Friend Function GetDajyunhyoSub(ByVal GameNo As Integer, ByVal GameDate As String) As DataTable

        Dim ret As DataTable

        Using daoImp As New Dao_TDAJYUNHYO()

            ' Unlike the other 打順票 reads here, this one is keyed by game (GameNo and GameDate) and
            ' goes to the sub rows.
            ret = daoImp.SelectSubFillByGameNoAndGameDay(GameNo, GameDate)

        End Using

        Return ret

    End Function

#End Region

#Region "更新処理"
#Region "insert"
    Friend Sub insert(ByVal teamNo As Integer, ByVal backNo As String, ByVal playerNm As String, ByVal playerKnm As String, _
                      ByVal seisekiTotalNo As String, ByVal uchikata As String, ByVal tran As FxTransaction, ByVal FirstName As String, _
                      ByVal LastName As String)
        Using daoImp As New Dao_SENSHU(tran)

            ' A batting side of "R" is stored as a single space, and any other value reaches the
            ' DAO unchanged. For example, uchikata = "R" leads to Insert(..., " ", ...).
            If uchikata = "R" Then uchikata = " "
            daoImp.Insert(teamNo, backNo, playerNm, playerKnm, seisekiTotalNo, uchikata, FirstName, LastName)

        End Using
    End Sub
#End Region

#Region "update"
    Friend Sub update(ByVal ID As Long, ByVal backNo As String, ByVal playerNm As String, ByVal playerKnm As String, _
                      ByVal seisekiTotalNo As String, ByVal uchikata As String, ByVal tran As FxTransaction, ByVal FirstName As String, _
                      ByVal LastName As String)
        Using daoImp As New Dao_SENSHU(tran)
            ' This is the same "R" to space mapping as insert, so both paths store the side alike.
            ' The row is found by its Long ID, and no team number is taken, so this method does
            ' not move a player between teams.
            If uchikata = "R" Then uchikata = " "
            daoImp.Update(ID, backNo, playerNm, playerKnm, seisekiTotalNo, uchikata, FirstName, LastName)

        End Using

    End Sub

#Region " 打順票更新 "
    Friend Sub updateDajyun(ByVal dt As DataTable, ByVal tran As FxTransaction)

        Using Dao As New Dao_TDAJYUNHYO(tran)

            ' Writes dt to the main 打順票 rows. The sub rows need updateDajyunSub, called separately
            ' with its own table under the same transaction.
            Dao.UpdateOneplayer(dt)

        End Using

    End Sub

#End Region
#Region " 打順票更新 副 "
    Friend Sub updateDajyunSub(ByVal dt As DataTable, ByVal tran As FxTransaction)

        Using Dao As New Dao_TDAJYUNHYO(tran)

            ' This is the sub-row counterpart of updateDajyun; calling just one of the pair leaves
            ' the two 打順票 sets holding different data.
            Dao.UpdateSubOneplayer(dt)

        End Using

    End Sub

#End Region

#Region " updatePlayerResult "
    Friend Sub updatePlayerResult(ByVal teamNo As Integer, ByVal oldBackNo As String, ByVal newBackNo As String, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SENSHU_SEISEKI(tran)

            ' teamNo is passed once, so rows stay on the same team; only oldBackNo is replaced by
            ' newBackNo.
            daoImp.UpdateTeamNoAndBackNo(teamNo, oldBackNo, newBackNo)

        End Using

    End Sub
#End Region

#Region " updateSokuho "
    Friend Sub updateSokuho(ByVal teamNo As Integer, ByVal oldBackNo As String, ByVal newBackNo As String, _
                            ByVal playerNm As String, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SOKUHO(tran)

            ' playerNm travels with the back-number pair to the 速報 DAO in the same call.
            daoImp.UpdateTeamNoAndBackNo(teamNo, oldBackNo, newBackNo, playerNm)

        End Using

    End Sub
#End Region

#End Region

#Region " delete "

    ''' <summary>
    ''' 選手マスタ削除
    ''' </summary>
    ''' <param name="ID"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub delete(ByVal ID As Long, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SENSHU(tran)

            ' Deletes by the same Long ID that update uses, not by team and back number.
            daoImp.Delete(ID)

        End Using

    End Sub

#End Region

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

#Region " insert " '通算成績情報履歴用
    Friend Sub insertHis(ByVal syoriKbn As String, ByVal syoriNm As String, ByVal dt As DataTable, _
                                           ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            ' Writes 通算成績 history with syoriKbn and syoriNm through InsertHis, inside the caller's
            ' transaction.
            daoImp.InsertHis(syoriKbn, syoriNm, dt)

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
        ' The flag is set on every call; the DAOs are already disposed by their Using blocks, so
        ' nothing else is released.
        Me.disposedValue = True
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
        ' この変更は絶対にしないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入れてください。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
