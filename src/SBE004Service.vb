' Maintains the team master and keeps other tables in step with it. It reads teams, prefectures
' and each team's players, 速報, 選手成績, 打順票 and 試合情報 rows, and offers an insert, a team-number change
' and a team delete for those tables. Each method opens its own DAO in a Using block; the writers
' take the caller's FxTransaction, and the readers build their DAO without one. A renumber or
' delete touches one table per call, so to change every table a caller has to call each method
' with the same team numbers and the same transaction.
Imports NC.Fx.Data
Public Class SBE004Service
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

#Region "参照データ"

    ''' <summary>チームマスタからチームのリスト取得</summary>
    ''' <returns>チームリスト</returns>
    ''' <remarks></remarks>
    Friend Function GetTeamList() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TEAM()

            ret = daoImp.FillAll()

        End Using

        Return ret
    End Function

    ''' <summary>チームマスタから指定チームのリスト取得</summary>
    ''' <param name="teamNo"></param>
    ''' <returns>チームリスト</returns>
    ''' <remarks></remarks>
    Friend Function GetTeamList(ByVal teamNo As Integer) As DataTable
        ' This overload of GetTeamList is picked when a team number is passed; its rows come from
        ' FillByTeamNo rather than FillAll.
        Dim ret As DataTable

        Using daoImp As New Dao_TEAM()

            ret = daoImp.FillByTeamNo(teamNo)

        End Using

        Return ret
    End Function

    ''' <summary>都道府県マスタから都道府県のリスト取得</summary>
    ''' <returns>都道府県リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetTodofukenList() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TTODOFUKEN()

            ret = daoImp.FillAll()

        End Using

        Return ret
    End Function

    ''' <summary>選手マスタから指定チームの選手のリスト取得<br />
    ''' デフォルトはソートなし</summary>
    ''' <param name="teamNo"></param>
    ''' <returns>選手リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerList(ByVal teamNo As Integer, Optional ByVal sortItem As String = "") As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU()

            ' sortItem is passed through unchanged; when it is omitted, the declared default is
            ' sent.
            ret = daoImp.FillByTeamNo(teamNo, sortItem)

        End Using

        Return ret
    End Function

#End Region

#Region "更新処理"

#Region " insert "
    ''' <summary>チームマスタ登録</summary>
    ''' <param name="teamNo"></param>
    ''' <param name="teamNm"></param>
    ''' <param name="todofuken"></param>
    ''' <param name="tran"></param>
    ''' <param name="teamNm_ENG"></param>
    ''' <remarks></remarks>
    Friend Sub insert(ByVal teamNo As Integer, ByVal teamNm As String, ByVal todofuken As String, ByVal tran As FxTransaction, ByVal teamNm_ENG As String)

        Using daoImp As New Dao_TEAM(tran)

            ' The service takes tran before teamNm_ENG, but the DAO call takes no transaction
            ' argument and puts teamNm_ENG last. Keep the order straight when adding parameters to
            ' either layer.
            daoImp.Insert(teamNo, teamNm, todofuken, teamNm_ENG)

        End Using
    End Sub
#End Region
#Region "insertTodofuken"
    ''' <summary>
    ''' Writes one prefecture row with its display order and update code; order and updateKbn are
    ''' passed as given, with no range check.
    ''' </summary>
    Friend Sub insertTodofuken(ByVal todofuken As String, ByVal order As Integer, ByVal updateKbn As Integer, ByVal tran As FxTransaction)
        Using Dao As New Dao_TTODOFUKEN(tran)

            Dao.Insert(todofuken, order, updateKbn)

        End Using
    End Sub
#End Region

#Region " update "
    ''' <summary>チームマスタを更新</summary>
    ''' <param name="teamNo"></param>
    ''' <param name="newTeamNo"></param>
    ''' <param name="teamNm"></param>
    ''' <param name="todofuken"></param>
    ''' <param name="tran"></param>
    ''' <param name="teamNmENG"></param>
    ''' <remarks></remarks>
    Friend Sub update(ByVal teamNo As Integer, ByVal newTeamNo As Integer, ByVal teamNm As String, ByVal todofuken As String, ByVal tran As FxTransaction, ByVal teamNmENG As String)

        Using daoImp As New Dao_TEAM(tran)

            ' teamNo selects the row and newTeamNo is written into it. Passing the same value for
            ' both keeps the number while still writing the name, prefecture and English name.
            ' Dependent tables are moved by the separate methods below, each given the same old
            ' and new numbers.
            daoImp.Update(teamNo, newTeamNo, teamNm, todofuken, teamNmENG)

        End Using

    End Sub
#End Region

#Region " UpdatePlayer "
    ''' <summary>
    ''' Playerテーブル更新
    ''' </summary>
    ''' <param name="TeamNoOld"></param>
    ''' <param name="TeamNoNew"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub UpdatePlayer(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SENSHU(tran)

            ' No check is made here for players already stored under TeamNoNew; the pair goes
            ' straight to UpdateByTeamNo.
            daoImp.UpdateByTeamNo(TeamNoOld, TeamNoNew)

        End Using

    End Sub
#End Region

#Region " UpdateGameInfo "
    ''' <summary>
    ''' GameInfoテーブル更新
    ''' </summary>
    ''' <param name="TeamNoOld"></param>
    ''' <param name="TeamNoNew"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub UpdateGameInfo(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SHIAI_JYOHO(tran)

            ' Both the S and the K variants run with the same pair, so game rows matched by either
            ' one are moved. Calling just one of them would leave the other set under TeamNoOld.
            daoImp.UpdateTeamNoS(TeamNoOld, TeamNoNew)
            daoImp.UpdateTeamNoK(TeamNoOld, TeamNoNew)

        End Using

    End Sub
#End Region

#Region " UpdateBattingOrderList "
    ''' <summary>
    ''' BattingOrderListテーブル更新
    ''' </summary>
    ''' <param name="TeamNoOld"></param>
    ''' <param name="TeamNoNew"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub UpdateBattingOrderList(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer, ByVal tran As FxTransaction)

        Using Dao As New Dao_TDAJYUNHYO(tran)

            ' This pairs UpdateTeamNoS with UpdateTeamNoK in the same way as UpdateGameInfo, here
            ' on the 打順票 DAO.
            Dao.UpdateTeamNoS(TeamNoOld, TeamNoNew)
            Dao.UpdateTeamNoK(TeamNoOld, TeamNoNew)

        End Using

    End Sub
#End Region

#Region " updatePlayerResults "
    ''' <summary>
    ''' TeamNo更新
    ''' </summary>
    ''' <param name="TeamNoOld"></param>
    ''' <param name="TeamNoNew"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub UpdatePlayerResults(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer, ByVal tran As FxTransaction)

        Using Dao As New Dao_SENSHU_SEISEKI(tran)

            ' Moves 選手成績 rows from TeamNoOld to TeamNoNew inside the caller's transaction, so a
            ' rollback there also undoes this.
            Dao.UpdateTeamNo(TeamNoOld, TeamNoNew)

        End Using

    End Sub
#End Region

#Region " updateSokuho "
    ''' <summary>
    ''' Sokuho更新
    ''' </summary>
    ''' <param name="TeamNoOld"></param>
    ''' <param name="TeamNoNew"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub UpdateSokuho(ByVal TeamNoOld As Integer, ByVal TeamNoNew As Integer, ByVal tran As FxTransaction)

        Using Dao As New Dao_SOKUHO(tran)

            ' Moves 速報 rows with the same old and new pair; this is the last of the five
            ' dependent-table renumber methods.
            Dao.UpdateTeamNo(TeamNoOld, TeamNoNew)

        End Using

    End Sub
#End Region

#Region " 関連データ取得 "
    ''' <summary>速報から指定チームのリスト取得</summary>
    ''' <param name="teamNo"></param>
    ''' <returns>速報リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetSokuhoData(ByVal teamNo As Integer) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SOKUHO()

            ' Together with the three readers below, this reads by teamNo each dependent table
            ' that the renumber and delete methods also change.
            ret = daoImp.FillByTeamNo(teamNo)

        End Using

        Return ret
    End Function

    ''' <summary>選手成績情報から指定チームのリスト取得</summary>
    ''' <param name="teamNo"></param>
    ''' <returns>選手成績リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayerResult(ByVal teamNo As Integer) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU_SEISEKI()

            ret = daoImp.FillByTeamNo(teamNo)

        End Using

        Return ret
    End Function

    ''' <summary>打順票から指定チームのリスト取得</summary>
    ''' <param name="teamNo"></param>
    ''' <returns>打順票リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetBattingOrderList(ByVal teamNo As Integer) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TDAJYUNHYO()

            ret = daoImp.FillByTeamNo(teamNo)

        End Using

        Return ret
    End Function

    ''' <summary>試合情報から指定チームのリスト取得</summary>
    ''' <param name="teamNo"></param>
    ''' <returns>試合情報リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetGameInfo(ByVal teamNo As Integer) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SHIAI_JYOHO()

            ret = daoImp.FillByTeamNo(teamNo)

        End Using

        Return ret
    End Function
#End Region

#Region " delete "

    ''' <summary>
    ''' チームマスタ削除
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub delete(ByVal teamNo As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TEAM(tran)

            ' Removes the team master row by teamNo. The players, games, batting orders, results
            ' and 速報 rows each have their own delete method below, taking the same teamNo and
            ' transaction.
            daoImp.Delete(teamNo)

        End Using

    End Sub

    ''' <summary>
    ''' 選手マスタ削除
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub deletePlayer(ByVal teamNo As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SENSHU(tran)

            daoImp.DeleteByTeamNo(teamNo)

        End Using

    End Sub

    ''' <summary>
    ''' 試合情報削除
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub deleteGameInfo(ByVal teamNo As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SHIAI_JYOHO(tran)

            daoImp.DeleteTeamNo(teamNo)

        End Using

    End Sub

    ''' <summary>
    ''' 打順票削除
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub deleteBattingOrderList(ByVal teamNo As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TDAJYUNHYO(tran)
            ' Sub rows for the team are deleted before the main rows, both through one DAO on one
            ' transaction.
            daoImp.DeleteSubTeamNo(teamNo)
            daoImp.DeleteTeamNo(teamNo)

        End Using

    End Sub

    ''' <summary>
    ''' 選手成績情報削除
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub deletePlayerResult(ByVal teamNo As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SENSHU_SEISEKI(tran)

            ' Deletes 選手成績 rows for teamNo; like the other deletes here, it writes no history
            ' itself, which is what insertHis is for.
            daoImp.DeleteTeamNo(teamNo)

        End Using

    End Sub

    ''' <summary>
    ''' 速報削除
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub deleteSokuho(ByVal teamNo As Integer, ByVal tran As FxTransaction)

        Using daoImp As New Dao_SOKUHO(tran)

            daoImp.DeleteTeamNo(teamNo)

        End Using

    End Sub

#End Region

#End Region


#Region " 通算成績情報 "
    Friend Function GetRecord() As DataTable

        Dim ret As DataTable

        Using daoImp As New Dao_SENSHU_SEISEKI

            ' The rows come from the join query on 選手成績, so they carry team and player data
            ' alongside the results.
            ret = daoImp.FillAllJoinTeamAndPlayer()

        End Using

        Return ret

    End Function

#End Region

#Region " insert " '通算成績情報履歴用
    Friend Sub insertHis(ByVal syoriKbn As String, ByVal syoriNm As String, ByVal dt As DataTable, _
                                           ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            ' syoriKbn and syoriNm are stored with dt through InsertHis on the caller's
            ' transaction, in the same way as the matching method in SBE001Service.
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
        ' The flag is set whether or not disposing is True; each DAO is disposed by its own Using
        ' block, so nothing else is released.
        Me.disposedValue = True
    End Sub



#End Region
#Region " チームリスト "
    Friend Function GetTeamList_All() As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TEAM()

            ' FillAll_ALL is a different query from the FillAll used by GetTeamList, so the two
            ' lists come from separate queries.
            ret = daoImp.FillAll_ALL

        End Using

        Return ret
    End Function
#End Region

    Public Sub Dispose() Implements IDisposable.Dispose
        ' この変更は絶対にしないでください。クリーンアップ コードを上の Dispose(disposing As Boolean) に入れてください。
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
