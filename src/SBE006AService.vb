' Edits the 打順票 of one game. It reads the game with its teams, each team's players, and the
' current S and K starters by game number and day, then inserts, updates or deletes the order.
' Each write keeps a main and a sub set of rows in step by calling the main and Sub DAO methods
' back to back on one Dao_TDAJYUNHYO bound to the caller's FxTransaction, so both sets commit or
' roll back together. The starter and bench tables for each side, plus the game-info table, go
' unchanged to every write call.
Imports NC.Fx.Data
Public Class SBE006AService
    Implements IDisposable
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

#Region "参照データ"

    ''' <summary>試合情報から試合情報のリスト取得</summary>
    ''' <param name="gameNo"></param>
    ''' <returns>試合情報リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetGameInfoList(ByVal gameNo As Integer) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_SHIAI_JYOHO()

            ' The lookup takes only gameNo, unlike GetDajyunS and GetDajyunK, which also need
            ' gameDay.
            ret = daoImp.FillByGameNoJoinTeam(gameNo)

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

        Using Dao As New Dao_SENSHU()

            ret = Dao.FillByTeamNo(teamNo, sortItem)

        End Using

        Return ret
    End Function

    ''' <summary>選手マスタから指定背番号の選手のリスト取得<br />
    ''' </summary>
    ''' <param name="teamNo"></param>
    ''' <param name="backNo"></param>
    ''' <returns>選手リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetPlayer(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Dim ret As DataTable

        Using Dao As New Dao_SENSHU()

            ' This passes an empty sort item, the same value GetPlayerList sends by default.
            ret = Dao.FillByTeamNo_BackNo(teamNo, backNo, "")

        End Using

        Return ret
    End Function

    ''' <summary>試合情報にて選手・得点を選択した時のスタメン(表)のリスト取得</summary>
    ''' <param name="gameNo"></param>
    ''' <param name="gameDay"></param>
    ''' <returns>打順票リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetDajyunS(ByVal gameNo As Integer, ByVal gameDay As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TDAJYUNHYO()

            ' S and K are read by separate queries with the same gameNo and gameDay; callers need
            ' both to show the two sides.
            ret = daoImp.FillByGameNoAndGameDayS(gameNo, gameDay)

        End Using

        Return ret
    End Function

    ''' <summary>試合情報にて選手・得点を選択した時のスタメン(裏)のリスト取得</summary>
    ''' <param name="gameNo"></param>
    ''' <param name="gameDay"></param>
    ''' <returns>打順票リスト</returns>
    ''' <remarks></remarks>
    Friend Function GetDajyunK(ByVal gameNo As Integer, ByVal gameDay As String) As DataTable
        Dim ret As DataTable

        Using daoImp As New Dao_TDAJYUNHYO()

            ret = daoImp.FillByGameNoAndGameDayK(gameNo, gameDay)

        End Using

        Return ret
    End Function

#End Region

#Region "更新処理"

    ''' <summary>
    ''' 基本・攻守登録
    ''' </summary>
    ''' <param name="senpatsuSDt"></param>
    ''' <param name="hikaeSDt"></param>
    ''' <param name="senpatsuKDt"></param>
    ''' <param name="hikaeKDt"></param>
    ''' <param name="gameInfoDt"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub insert(ByVal senpatsuSDt As DataTable, ByVal hikaeSDt As DataTable, ByVal senpatsuKDt As DataTable, _
                      ByVal hikaeKDt As DataTable, ByVal gameInfoDt As DataTable, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TDAJYUNHYO(tran)

            ' Insert and InsertSub receive the same five tables. InsertSub runs second, so if it
            ' throws, the main rows written by Insert are undone only by the caller's rollback of
            ' tran.
            daoImp.Insert(senpatsuSDt, hikaeSDt, senpatsuKDt, hikaeKDt, gameInfoDt)
            daoImp.InsertSub(senpatsuSDt, hikaeSDt, senpatsuKDt, hikaeKDt, gameInfoDt)

        End Using
    End Sub


    ''' <summary>
    ''' 打撃表・入力情報更新
    ''' </summary>
    ''' <param name="senpatsuSDt"></param>
    ''' <param name="hikaeSDt"></param>
    ''' <param name="senpatsuKDt"></param>
    ''' <param name="hikaeKDt"></param>
    ''' <param name="gameInfoDt"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub update(ByVal senpatsuSDt As DataTable, ByVal hikaeSDt As DataTable, ByVal senpatsuKDt As DataTable, _
                      ByVal hikaeKDt As DataTable, ByVal gameInfoDt As DataTable, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TDAJYUNHYO(tran)

            ' Four updates run in a fixed order (main S, main K, sub S, sub K), and each receives
            ' all five tables rather than just its own side.
            daoImp.UpdateS(senpatsuSDt, hikaeSDt, senpatsuKDt, hikaeKDt, gameInfoDt)
            daoImp.UpdateK(senpatsuSDt, hikaeSDt, senpatsuKDt, hikaeKDt, gameInfoDt)
            daoImp.UpdateSubS(senpatsuSDt, hikaeSDt, senpatsuKDt, hikaeKDt, gameInfoDt)
            daoImp.UpdateSubK(senpatsuSDt, hikaeSDt, senpatsuKDt, hikaeKDt, gameInfoDt)

        End Using
    End Sub

    ''' <summary>
    ''' 打順票を削除
    ''' </summary>
    ''' <param name="gameNo"></param>
    ''' <param name="gameDay"></param>
    ''' <param name="tran"></param>
    ''' <remarks></remarks>
    Friend Sub delete(ByVal gameNo As Integer, ByVal gameDay As String, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TDAJYUNHYO(tran)

            ' Main rows are deleted before sub rows, both by gameNo and gameDay on one
            ' transaction. If DeleteSub fails, the main delete stands until the caller rolls back.
            daoImp.Delete(gameNo, gameDay)
            daoImp.DeleteSub(gameNo, gameDay)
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
