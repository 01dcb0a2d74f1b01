' Wraps Dao_SHIAI_JYOHO, Dao_SENSHU_SEISEKI, Dao_TAIKAIMEI and Dao_TSUSAN_SEISEKI. Each method
' creates one DAO in a Using block, makes a single call, and the block disposes the DAO before the
' result reaches the caller. Reads build the DAO without a transaction. Every write method takes
' an FxTransaction from the caller and passes it to the DAO constructor, so the caller decides
' whether deleteInsert, delete, insertHis and Update_CheckResult commit or roll back together. No
' state is kept between calls apart from the dispose flag.
Imports NC.Fx.Data

''' <summary>
''' SBE006BService の概要の説明です
''' </summary>
Public Class SBE006BService
    Implements IDisposable

    '-------------------------------------------------------------
    Friend Function GetGameInfoList(ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            ' DirectCast only succeeds if the returned object is a DataTable, or derives from one,
            ' at run time; any other type raises InvalidCastException instead of yielding Nothing.
            Return DirectCast(dao.FillByGameNoJoinTeam(gameNo), DataTable)
        End Using
    End Function

    ''' <summary>
    ''' Unlike GetPlayerRecord, this takes two team numbers and returns one table from a single DAO
    ''' call, with kbn placed before teamNoS and teamNoK.
    ''' </summary>
    Friend Function GetPlayerRecordGokei(ByVal gameNo As Integer, ByVal kbn As Integer, _
         ByVal teamNoS As Integer, ByVal teamNoK As Integer) As DataTable

        Using dao As New Dao_SENSHU_SEISEKI
            Dim dt As DataTable = dao.FillByGameNo_Kbn_TeamNoUnionAllSenkoKoko(gameNo, kbn, teamNoS, teamNoK)
            Return dt
        End Using
    End Function

    '選手の成績データを１チーム分取得します。
    Friend Function GetPlayerRecord(ByVal gameNo As Integer _
                                     , ByVal teamNo As Integer _
                                     , ByVal kbn As Integer _
                                     ) As DataTable

        Using dao As New Dao_SENSHU_SEISEKI
            ' The DAO is called with teamNo before kbn, which follows this method's parameter
            ' order but not the order in the DAO method's name; keep that order when editing
            ' either side.
            Dim dt As DataTable = dao.FillByGameNo_Kbn_TeamNo(gameNo, teamNo, kbn)
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' FillAll applies no filter, so the result grows with the stored data.
    ''' </summary>
    Friend Function GetTaikaiData() As DataTable

        Using dao As New Dao_TAIKAIMEI
            Dim dt As DataTable = dao.FillAll()
            Return dt
        End Using
    End Function

    '表示した試合のデータを再度取得
    Friend Function GetGameUnfoData(ByVal gameNo As Integer) As DataTable

        ' Issues the same FillByGameNoJoinTeam call as GetGameInfoList, so both return the same
        ' rows for a given gameNo.
        Using dao As New Dao_SHIAI_JYOHO
            Return dao.FillByGameNoJoinTeam(gameNo)
        End Using
    End Function

    ''' <summary>
    ''' Replaces one team's rows for a game and kbn by deleting first and then inserting dt, both on
    ''' the caller's transaction, so a failed Insert can be rolled back together with the Delete.
    ''' </summary>
    Friend Sub deleteInsert(ByVal gameNo As Integer _
                            , ByVal teamNo As Integer _
                            , ByVal kbn As Integer _
                            , ByVal gameDate As String _
                            , ByVal taikaiNm As String _
                            , ByVal dt As DataTable _
                            , ByVal tran As FxTransaction _
                           )
        Using dao As New Dao_SENSHU_SEISEKI(tran)
            dao.Delete(gameNo, teamNo, kbn)
            ' Columns.Remove throws ArgumentException for a missing column name, hence the
            ' Contains check; the removal changes the caller's own DataTable, which no longer has
            ' that column after this call.
            If dt.Columns.Contains("選手名") Then
                dt.Columns.Remove("選手名")
            End If
            ' gameDate and taikaiNm are passed alongside dt rather than read from it.
            dao.Insert(gameNo, teamNo, kbn, gameDate, taikaiNm, dt)
        End Using
    End Sub

    ''' <summary>
    ''' Passes only gameNo to Delete, whereas the overload below also passes teamNo and kbn.
    ''' </summary>
    Friend Sub delete(ByVal gameNo As Integer _
                       , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_SENSHU_SEISEKI(tran)
            dao.Delete(gameNo)
        End Using
    End Sub

    Friend Sub delete(ByVal gameNo As Integer _
                       , ByVal teamNo As Integer _
                       , ByVal kbn As Integer _
                       , ByVal tran As FxTransaction _
                      )
        Using dao As New Dao_SENSHU_SEISEKI(tran)
            dao.Delete(gameNo, teamNo, kbn)
        End Using
    End Sub

    Friend Function GetRecord() As DataTable

        Using dao As New Dao_SENSHU_SEISEKI
            Dim dt As DataTable = dao.FillAllJoinTeamAndPlayer()
            Return dt
        End Using

    End Function

    ''' <summary>
    ''' syoriKbn and syoriNm go unchanged to InsertHis together with dt, inside the caller's
    ''' transaction.
    ''' </summary>
    Friend Sub insertHis(syoriKbn As String, syoriNm As String, dt As DataTable, ByVal tran As FxTransaction _
                       )

        Using dao As New Dao_TSUSAN_SEISEKI(tran)
            dao.InsertHis(syoriKbn, syoriNm, dt)
        End Using
    End Sub

    ''' <summary>
    ''' kbn is a String here, while the read methods above take kbn as an Integer.
    ''' </summary>
    Friend Sub Update_CheckResult(ByVal gameNO As Integer, ByVal kbn As String, ByVal tran As FxTransaction)
        Using dao As New Dao_SHIAI_JYOHO(tran)
            dao.Update_TotalCheck(gameNO, kbn)
        End Using
    End Sub

    ''' <summary>
    ''' Counterpart of Update_CheckResult: that method writes through Dao_SHIAI_JYOHO under a
    ''' transaction, while this one reads through a fresh Dao_SHIAI_JYOHO without one.
    ''' </summary>
    Friend Function getCheckResult(ByVal gameNo As Integer) As DataTable
        Using dao As New Dao_SHIAI_JYOHO
            Return dao.get_Checkresult(gameNo)
        End Using
    End Function

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag so that repeat calls pass the check; the class holds nothing
    ''' else, so nothing is released either way.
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
        ' Runs after Dispose(True) so that the runtime skips finalization of this instance.
        GC.SuppressFinalize(Me)
    End Sub
#End Region


End Class
