' Wraps single data-access calls for the record tables. Each function opens a fresh DAO in a Using
' block, runs one query and returns the resulting DataTable unchanged, so the DAO is disposed even
' when the query throws. Most reads go through Dao_NewRecord. Dao_TKIROKU_KONKAI supplies the
' current record table and is the only DAO written to here, through the two delete-then-insert
' subs that run on a transaction the caller supplies. No state is kept between calls, so the
' functions can be called in any order and on one shared instance.
Imports NC.Fx.Data
Imports NCCommonLib

Public Class SBR017Service
    Implements IDisposable

    ''' <summary>
    ''' Returns the DAO's PlayerCnt result as it is. The empty table created on the next line is
    ''' replaced by that result, so callers get whatever the DAO returns, including Nothing if it
    ''' returns Nothing.
    ''' </summary>
    Friend Function GetPlayerCnt() As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TKIROKU_KONKAI
            ret = dao.PlayerCnt()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' This parameterless overload reads every row through FillAll. The Integer overload below
    ''' narrows the read with FillByKbn, so use this one only when no filter is wanted.
    ''' </summary>
    Friend Function GetNewRecord() As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TKIROKU_KONKAI
            ret = dao.FillAll()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' kbn is passed straight to FillByKbn with no range or value check in this layer.
    ''' </summary>
    Friend Function GetNewRecord(ByVal kbn As Integer) As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TKIROKU_KONKAI
            ret = dao.FillByKbn(kbn)
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Reads through Dao_SHIAI_JYOHO.FillByGameDate. No date argument is passed from here, so the
    ''' DAO call alone determines which games come back.
    ''' </summary>
    Friend Function GetGameInfo() As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_SHIAI_JYOHO
            ret = dao.FillByGameDate()
        End Using
        Return ret
    End Function


    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最短試合時間
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_25_2Team_Record_This_Time_2Team_Saitan_Shiai_Jikan() As DataTable
        ' Like every Dao_NewRecord wrapper in this class, this declares ret without New, opens a
        ' new DAO for the single call and returns its table untouched. The Using block closes the
        ' DAO before Return, and the returned DataTable is a disconnected object that outlives it.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saitan_Shiai_Jikan()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最長試合時間
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_26_2Team_Record_This_Time_2Team_Saichou_Shiai_Jikan() As DataTable
        ' Same single-call pattern. Each wrapper creates its own DAO, so a caller that needs
        ' several of these records opens and closes one DAO per record.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saichou_Shiai_Jikan()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最長延長時間
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_27_2Team_Record_This_Time_2Team_Saichou_Enchou_Jikan() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saichou_Enchou_Jikan()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最長延長回数
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_28_2Team_Record_This_Time_2Team_Saichou_Enchou_Kaisuu() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saichou_Enchou_Kaisuu()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最多安打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_03_2Team_Record_This_Time_2Team_Saita_Anda() As DataTable
        ' Shares its numeric prefix 03 with the next function. The two differ only in the name
        ' suffix and in the DAO query they call, so search by the full name when changing either
        ' one.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saita_Anda()
        End Using
        Return ret
    End Function


    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最小安打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_03_2Team_Record_This_Time_2Team_Saisho_Anda() As DataTable
        ' Counterpart of the function above with the same prefix. It calls
        ' Record_This_Time_2Team_Saisho_Anda instead of the Saita query.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saisho_Anda()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最多得点
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_04_2Team_Record_This_Time_2Team_Saita_Tokuten() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saita_Tokuten()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最多盗塁数
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_09_2Team_Record_This_Time_2Team_Saita_Tourui() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saita_Tourui()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最多犠打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_06_2Team_Record_This_Time_2Team_Saita_Gida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saita_Gida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最多四死球
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_07_2Team_Record_This_Time_2Team_Saita_Shishikyu() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saita_Shishikyu()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 2チームの 記録更新:この大会の2チームの最多三振
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_08_2Team_Record_This_Time_2Team_Saita_Sanshin() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_2Team_Saita_Sanshin()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多完全試合数
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_27_Player_Record_This_Time_Saita_Kanzen_Shiai() As DataTable
        ' The player-level wrappers start here. They call Dao_NewRecord methods with no team part
        ' in the name, while the functions above call the 2Team variants.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Kanzen_Shiai()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多無安打無得点試合数
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_28_Player_Record_This_Time_Saita_Muanda_Mutokuten_Shiai() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Muanda_Mutokuten_Shiai()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録:最多奪三振
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_25_Player_Record_This_Time_Saita_Datsusanshin() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Datsusanshin()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多奪三振　延長
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_25_Player_Record_This_Time_Saita_Enchou_Datsusanshin() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Enchou_Datsusanshin()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最少投球数　指定イニングまで
    ''' </summary>
    ''' <param name="cnt">指定イニング</param>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_17_Player_Record_This_Time_Saisho_Tokyusu(ByVal cnt As Integer) As DataTable
        ' cnt is forwarded unchanged to the DAO. This is the only Dao_NewRecord wrapper in the
        ' class that takes an argument, so any limit on its value must be applied by the caller or
        ' the DAO.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saisho_Tokyusu(cnt)
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多投球数
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_18_Player_Record_This_Time_Saita_Tokyusu() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Tokyusu()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多投球数　延長投球
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_19_Player_Record_This_Time_Saita_Enchou_Tokyusu() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Enchou_Tokyusu()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' This team-level wrapper comes before the player-level one below. It calls
    ''' Record_This_Time_1Team_Saikou_Dagekiritsu, which differs from that one only by the 1Team
    ''' part.
    ''' </summary>
    Friend Function Get_27_1Team_Record_This_Time_1Team_Saikou_Dagekiritsu() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saikou_Dagekiritsu()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最高打撃率
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_27_Player_Record_This_Time_Saikou_Dagekiritsu() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saikou_Dagekiritsu()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多打点
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function Get_05_Player_Record_This_Time_Saita_Daten() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Daten()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' This is the 1Team counterpart of the function above. It differs only in which Dao_NewRecord
    ''' query it runs.
    ''' </summary>
    Friend Function Get_05_1Team_Record_This_Time_1Team_Saita_Daten() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Daten()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多得点
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_04_Player_Record_This_Time_Saita_Tokuten() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Tokuten()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' This is the 1Team counterpart of the player function above. It calls
    ''' Record_This_Time_1Team_Saita_Tokuten.
    ''' </summary>
    Friend Function Get_04_1Team_Record_This_Time_1Team_Saita_Tokuten() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Tokuten()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' The wrapper name contains Inning, but the DAO method it calls is
    ''' Record_This_Time_1Inning_Saita_Tokuten, so look for that name in the DAO.
    ''' </summary>
    Friend Function Get_04_Inning_Record_This_Time_Saita_Tokuten() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Inning_Saita_Tokuten()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多本塁打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_Player_Record_This_Time_Saita_Honnruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Honnruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' This is the team counterpart of the player query above. The wrapper name puts 1Team before
    ''' Record, while the DAO method puts it after This_Time.
    ''' </summary>
    Friend Function Get_1Team_Record_This_Time_Saita_Honnruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Honnruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 大会記録:最多本塁打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_Record_Taikai_Saita_Honnruida() As DataTable
        ' None of the three Taikai wrappers that start here passes an argument from this layer.
        ' They differ only in which Dao_NewRecord method they call.
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_Taikai_Saita_Honnruida()
        End Using
        Return ret
    End Function
    ''' <summary>
    ''' This is the 1Team variant of the query above. It calls Record_Taikai_1Team_Saita_Honnruida.
    ''' </summary>
    Friend Function Get_1Team_Record_Taikai_Saita_Honnruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_Taikai_1Team_Saita_Honnruida()
        End Using
        Return ret

    End Function
    ''' <summary>
    ''' This is the player variant. It calls Record_Taikai_Player_Saita_Honnruida, which is a
    ''' different method from the This_Time player query further up.
    ''' </summary>
    Friend Function Get_Player_Record_Taikai_Saita_Honnruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_Taikai_Player_Saita_Honnruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多三塁打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_Player_Record_This_Time_Saita_Sanruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Sanruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Each 1Team function in this block mirrors the player function just above it and calls the
    ''' matching Record_This_Time_1Team_ query.
    ''' </summary>
    Friend Function Get_1Team_Record_This_Time_Saita_Sanruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Sanruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多二塁打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_Player_Record_This_Time_Saita_Niruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Niruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Same mirroring as above. It calls Record_This_Time_1Team_Saita_Niruida.
    ''' </summary>
    Friend Function Get_1Team_Record_This_Time_Saita_Niruida() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Niruida()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多安打
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_Player_Record_This_Time_Saita_Anda() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Anda()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Same mirroring as above. It calls Record_This_Time_1Team_Saita_Anda.
    ''' </summary>
    Friend Function Get_1Team_Record_This_Time_Saita_Anda() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Anda()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 選手の 記録更新:この大会の記録：最多盗塁
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function Get_Player_Record_This_Time_Saita_Tourui() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_Saita_Tourui()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Same mirroring as above. It calls Record_This_Time_1Team_Saita_Tourui.
    ''' </summary>
    Friend Function Get_1Team_Record_This_Time_Saita_Tourui() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_NewRecord
            ret = dao.Record_This_Time_1Team_Saita_Tourui()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 項目IDで記録を取得
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function GetSelfAddItem(ByVal itemID As Integer) As DataTable
        Dim ret As DataTable
        Using dao As New Dao_TKIROKU_KONKAI
            ' itemID goes straight to FillByItemID on the current record table, with no check in
            ' this layer.
            ret = dao.FillByItemID(itemID)
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' 記録テーブルのデータを削除後追加
    ''' </summary>
    ''' <param name="dt">データテーブル</param>
    ''' <param name="tran">DB接続トランザクション</param>
    ''' <remarks></remarks>
    Friend Sub deleteInsert(ByVal dt As DataTable, ByVal tran As FxTransaction)
        ' The DAO is built on the caller's transaction, so the delete and the insert below run in
        ' that same transaction. Neither sub commits or rolls back, which leaves that to the
        ' caller.
        Using dao As New Dao_TKIROKU_KONKAI(tran)
            ' Delete takes no arguments, so what it removes is set by the DAO. It must run first
            ' so that the rows inserted next are not among those removed.
            dao.Delete()
            ' The whole table goes to one Insert call, unlike deleteInsertLoop, which inserts row
            ' by row.
            dao.Insert(dt)
        End Using
    End Sub

    ''' <summary>
    ''' 記録テーブルのデータを削除後追加
    ''' </summary>
    ''' <param name="dt">データテーブル</param>
    ''' <param name="tran">DB接続トランザクション</param>
    ''' <remarks></remarks>
    Friend Sub deleteInsertLoop(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_TKIROKU_KONKAI(tran)
            ' Same delete-first order as deleteInsert, on the same transaction-bound DAO.
            dao.Delete()
            ' With an empty dt the range is 0 To -1, so the loop body never runs and only the
            ' Delete takes effect.
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Rows are inserted in index order. An exception on any row propagates out of the
                ' Using block and leaves the Delete and the earlier inserts in the caller's
                ' transaction, for the caller to handle.
                dao.Insert(dt.Rows(i))
            Next
        End Using
    End Sub
    ''' <summary>
    ''' 試合履歴
    ''' </summary>
    ''' <returns>取得データ</returns>
    ''' <remarks></remarks>
    Friend Function get_gameInfo_statrTime_And_EndTime() As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_SHIAI_JYOHO
            ' The function name mentions start and end times, but the call takes no arguments, so
            ' which columns come back is set by get_requiredItem_GameInfo.
            ret = dao.get_requiredItem_GameInfo()
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' TeamNM is passed unchanged to FillByTeamNM. The caller gets a DataTable rather than a single
    ''' number, so it must read the team number from the rows and handle an empty result itself.
    ''' </summary>
    Friend Function GetTeamNO(ByVal TeamNM As String) As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_TEAM
            ret = dao.FillByTeamNM(TeamNM)
        End Using
        Return ret
    End Function

    ''' <summary>
    ''' Both numbers go to get_MiniPitchCount in the order game, then team. Swapping them would
    ''' still compile because both are Integer.
    ''' </summary>
    Friend Function GetMinPitchGamePlayer(ByVal gameNo As Integer, ByVal TeamNo As Integer) As DataTable
        Dim ret As New DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            ret = dao.get_MiniPitchCount(gameNo, TeamNo)
        End Using
        Return ret
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Set once Dispose has run. The class owns no resources of its own to release, because each
    ''' DAO is disposed by the Using block that created it.
    ''' </summary>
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
        ' No finalizer is declared in this class. This call tells the runtime not to finalize the
        ' instance, as the standard dispose pattern does.
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region
End Class
