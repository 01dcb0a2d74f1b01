' Gathers the lookup lists and per-game records behind one game screen, along with the writes that
' create, change or remove a game. Every method opens one DAO in a Using block and reads or writes
' through it. Read methods use no transaction, while write methods pass the caller's FxTransaction
' to the DAO constructor. Changing a game is spread over update, updateSensyuSeiseki,
' updateSokuho, updateTdajyunhyo and updateTdajyunhyoSub. Removing one is spread over delete,
' deleteSokuho, deletePlayerResult, deleteBattingOrderList and deleteRealList. Grouping each set
' under one transaction is therefore left to the caller.
Imports NC.Fx.Data

''' <summary>
''' SBE006Service の概要の説明です
''' </summary>
Public Class SBE006Service
    Implements IDisposable

    ''' <summary>
    ''' Unlike GetGameInfo, FillAllJoinTeam takes no key, so every stored game comes back.
    ''' </summary>
    Friend Function GetGameInfoList() As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            Return DirectCast(dao.FillAllJoinTeam(), DataTable)
        End Using
    End Function

    '試合種別データテーブルにデータひっかけてまいっとなうに備える
    Friend Function GetGameShubetsuList() As DataTable
        ' Loads the whole Dao_TNKAISEN table with no filter.
        Using dao As New Dao_TNKAISEN
            Return DirectCast(dao.FillAll(), DataTable)
        End Using
    End Function

    '会場データテーブルにデータひっかけてまいっとなうに備える
    Friend Function GetKaijyoList() As DataTable
        Using dao As New Dao_KAIJYO
            Return DirectCast(dao.FillAll(), DataTable)
        End Using
    End Function

    '役員記録員データテーブルにデータひっかけてまいっとなうに備える
    Friend Function GetYakuinList(ByVal kbnCd As String) As DataTable
        ' kbnCd is passed through unchanged as the only filter.
        Using dao As New Dao_SHINPAN_KIROKUIN
            Return DirectCast(dao.FillByKbnCdSortKana(kbnCd), DataTable)
        End Using
    End Function

    'チームデータテーブルにデータひっかけてまいっとなうに備える 
    Friend Function GetTeamList() As DataTable
        Using dao As New Dao_TEAM
            Return DirectCast(dao.FillAll(), DataTable)
        End Using
    End Function

    ''' <summary>
    ''' Makes the same Dao_TAIKAIMEI.FillAll call as SBE006BService.GetTaikaiData.
    ''' </summary>
    Friend Function GetTaikaiNmAndKiteisu() As DataTable
        Using dao As New Dao_TAIKAIMEI
            Return DirectCast(dao.FillAll(), DataTable)
        End Using
    End Function

    '試合情報テーブルから引数で指定したＩＤのデータを取得する。
    Friend Function GetGameInfo(gameNo As Integer) As DataTable
        ' Same query as GetGameInfoList in SBE006BService and SBE006CService.
        Using dao As New Dao_SHIAI_JYOHO
            Return DirectCast(dao.FillByGameNoJoinTeam(gameNo), DataTable)
        End Using
    End Function

    ''' <summary>
    ''' gameDate is passed as a String without conversion, so its format must match what the DAO
    ''' compares against.
    ''' </summary>
    Friend Function GetSokuho(ByVal gameNo As Integer, gameDate As String) As DataTable
        Using dao As New Dao_SOKUHO
            Return DirectCast(dao.FillByGameNo(gameNo, gameDate), DataTable)
        End Using
    End Function

    Friend Function GetPlayerResult(ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            Return DirectCast(dao.FillByGameNo(gameNo), DataTable)
        End Using
    End Function

    Friend Function GetBattingOrderList(ByVal gameNo As Integer, gameDay As String) As DataTable
        Using dao As New Dao_TDAJYUNHYO
            Return DirectCast(dao.FillByGameNo(gameNo, gameDay), DataTable)
        End Using
    End Function

    ''' <summary>
    ''' Returned without DirectCast, unlike most of the reads in this class.
    ''' </summary>
    Friend Function GetRealList(ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_REALTIME
            Return dao.FillAllRealTime(gameNo)
        End Using
    End Function

    ''' <summary>
    ''' gameInfoDr supplies the single game row and scoreDt the accompanying table; both go to
    ''' Dao_SHIAI_JYOHO.Insert in one call on the caller's transaction.
    ''' </summary>
    Friend Sub insert(ByVal gameInfoDr As DataRow, ByVal scoreDt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_SHIAI_JYOHO(tran)
            dao.Insert(gameInfoDr, scoreDt)
        End Using
    End Sub

    ''' <summary>
    ''' gameNoOld is taken separately from gameInfoDr, so the row in gameInfoDr may carry a new game
    ''' number; updateSensyuSeiseki and updateSokuho take the same old number together with the new
    ''' one.
    ''' </summary>
    Friend Sub update(ByVal gameNoOld As Integer, ByVal gameInfoDr As DataRow, ByVal scoreDt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_SHIAI_JYOHO(tran)
            dao.Update(gameNoOld, gameInfoDr, scoreDt)
        End Using
    End Sub

    ''' <summary>
    ''' Passes the old number, the new number and the new date String to the DAO in one call.
    ''' </summary>
    Friend Sub updateSensyuSeiseki(ByVal gameNoOld As Integer, ByVal gameNoNew As Integer, ByVal gameDayNew As String, ByVal tran As FxTransaction)
        Using dao As New Dao_SENSHU_SEISEKI(tran)
            dao.UpdateGameNo(gameNoOld, gameNoNew, gameDayNew)
        End Using
    End Sub

    Friend Function GetYakuinKana(ByVal name As String, ByVal kbn As String) As DataTable
        Using dao As New Dao_SHINPAN_KIROKUIN
            Return DirectCast(dao.FillByName(name, kbn), DataTable)
        End Using
    End Function

    ''' <summary>
    ''' Both newDt and oldDt go to the DAO; this layer does not compare them.
    ''' </summary>
    Friend Sub updateTdajyunhyo(ByVal newDt As DataTable, ByVal oldDt As DataTable, _
                                      ByVal tran As FxTransaction)
        Using dao As New Dao_TDAJYUNHYO(tran)
            dao.UpdateGameInfo(newDt, oldDt)
        End Using
    End Sub

    ''' <summary>
    ''' Same shape as updateTdajyunhyo but calls UpdateSubGameInfo, in the same way that
    ''' deleteBattingOrderList pairs Delete with DeleteSub.
    ''' </summary>
    Friend Sub updateTdajyunhyoSub(ByVal newDt As DataTable, ByVal oldDt As DataTable, _
                                      ByVal tran As FxTransaction)
        Using dao As New Dao_TDAJYUNHYO(tran)
            dao.UpdateSubGameInfo(newDt, oldDt)
        End Using
    End Sub

    Friend Sub updateSokuho(ByVal gameNoOld As Integer, ByVal gameNoNew As Integer, ByVal gameDate As String, ByVal tran As FxTransaction)
        Using dao As New Dao_SOKUHO(tran)
            dao.UpdateGameNo(gameNoOld, gameNoNew, gameDate)
        End Using
    End Sub

    ''' <summary>
    ''' Only Dao_SHIAI_JYOHO is touched here; the other per-game tables are cleared by the separate
    ''' delete methods below.
    ''' </summary>
    Friend Sub delete(ByVal gameNo As Integer, ByVal tran As FxTransaction)
        Using dao As New Dao_SHIAI_JYOHO(tran)
            dao.Delete(gameNo)
        End Using
    End Sub

    Friend Sub deleteSokuho(ByVal gameNo As Integer, ByVal gameDate As String, ByVal tran As FxTransaction)
        Using dao As New Dao_SOKUHO(tran)
            dao.Delete(gameNo, gameDate)
        End Using
    End Sub

    Friend Sub deletePlayerResult(ByVal gameNo As Integer, ByVal tran As FxTransaction)
        Using dao As New Dao_SENSHU_SEISEKI(tran)
            dao.Delete(gameNo)
        End Using
    End Sub

    Friend Sub deleteBattingOrderList(ByVal gameNo As Integer, ByVal gameDate As String, ByVal tran As FxTransaction)
        Using dao As New Dao_TDAJYUNHYO(tran)
            ' Delete and then DeleteSub run on one DAO instance that holds the caller's tran.
            dao.Delete(gameNo, gameDate)
            dao.DeleteSub(gameNo, gameDate)
        End Using
    End Sub

    ''' <summary>
    ''' Three deletes run in order on one DAO and one transaction, each keyed by gameNo only, with
    ''' no date.
    ''' </summary>
    Friend Sub deleteRealList(ByVal gameNo As Integer, ByVal tran As FxTransaction)
        Using dao As New Dao_REALTIME(tran)
            dao.DelAllRealTime(gameNo)
            dao.DelAllPitcher(gameNo)
            dao.DelAllBatter(gameNo)
        End Using
    End Sub

    ''' <summary>
    ''' Same query as SBE006BService.GetRecord.
    ''' </summary>
    Friend Function GetRecord() As DataTable

        Using dao As New Dao_SENSHU_SEISEKI
            Dim dt As DataTable = dao.FillAllJoinTeamAndPlayer()
            Return dt
        End Using

    End Function

    Friend Sub insertHis(syoriKbn As String, syoriNm As String, dt As DataTable, ByVal tran As FxTransaction _
                       )

        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            dao.InsertHis(syoriKbn, syoriNm, dt)
        End Using
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag so that repeat calls skip the check; nothing is released.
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
