' Serves reads and writes over Dao_SOKUHO, along with lookups through Dao_SHIAI_JYOHO and
' Dao_SENSHU_SEISEKI. Each method opens one DAO in a Using block, which disposes it when the
' method returns. Reads run without a transaction. insert and delete hand the caller's
' FxTransaction to Dao_SOKUHO, so the caller controls when they commit. Apart from the dispose
' flag, no state is kept between calls.
Imports NC.Fx.Data

''' <summary>
''' SBE006CService の概要の説明です
''' </summary>
Public Class SBE006CService
    Implements IDisposable


    ''試合情報データテーブルにデータ取得
    Friend Function GetGameInfoList(ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            ' The DirectCast raises InvalidCastException if the DAO returns anything other than a
            ' DataTable or a subclass.
            Return DirectCast(dao.FillByGameNoJoinTeam(gameNo), DataTable)
        End Using
    End Function

    ''' <summary>
    ''' Also narrows by teamNo and kbn; the two-argument overload below filters on gameNo and
    ''' gameDate only.
    ''' </summary>
    Friend Function GetSokuhoData(ByVal gameNo As Integer _
                                     , ByVal gameDate As String _
                                     , ByVal teamNo As Integer _
                                     , ByVal kbn As Integer _
                                     ) As DataTable

        Using dao As New Dao_SOKUHO
            Dim dt As DataTable = dao.FillByGameNoAndTeamNoAndKbn(gameNo, gameDate, teamNo, kbn)
            Return dt
        End Using
    End Function

    Friend Function GetSokuhoData(ByVal gameNo As Integer _
                                     , ByVal gameDate As String _
                                     ) As DataTable

        Using dao As New Dao_SOKUHO
            Dim dt As DataTable = dao.FillByGameNo(gameNo, gameDate)
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' Same two-team DAO call as in SBE006BService, with kbn passed before the two team numbers.
    ''' </summary>
    Friend Function GetPlayerRecordGokei(ByVal gameNo As Integer, ByVal kbn As Integer, _
         ByVal teamNoS As Integer, ByVal teamNoK As Integer) As DataTable

        Using dao As New Dao_SENSHU_SEISEKI
            Dim dt As DataTable = dao.FillByGameNo_Kbn_TeamNoUnionAllSenkoKoko(gameNo, kbn, teamNoS, teamNoK)
            Return dt
        End Using
    End Function

    '試合速報Insert処理
    Friend Sub insert(ByVal dt As DataTable _
                       , ByVal tran As FxTransaction _
                      )
        ' dt is passed whole, so which rows it holds is decided by the caller.
        Using dao As New Dao_SOKUHO(tran)
            dao.Insert(dt)
        End Using
    End Sub

    '試合速報Delete処理
    Friend Sub delete(ByVal gameNo As Integer _
                       , ByVal gameDate As String _
                       , ByVal tran As FxTransaction _
                      )
        ' The keys match the two-argument GetSokuhoData, not the four-argument one.
        Using dao As New Dao_SOKUHO(tran)
            dao.Delete(gameNo, gameDate)
        End Using
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag so that repeat calls do nothing further; no resources are
    ''' held.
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
