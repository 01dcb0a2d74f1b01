' Serves the 通算成績 tables: it reads current and history rows, deletes them all, inserts single rows
' or whole tables, and applies a batch of per-row changes chosen by each row's 処理区分 code. Every
' method opens its own Dao_TSUSAN_SEISEKI in a Using block. The writers hand the caller's
' FxTransaction to that DAO, while DeleteTotalRecord and the readers build it without one. No
' method keeps data between calls.
Imports System.Data
Imports System.Data.SqlClient
Imports NC.Fx.Data
Imports SoftBallScore.OleDb
Public Class SBB009Service
    Implements IDisposable

#Region " 変数定義 "

    'コマンドオブジェクト
    Public cmOLD As New OleDbCommand()
    'データアダプタオブジェクト
    Public daOLD As New OleDbDataAdapter()

    'コネクションオブジェクト
    Public CnOLD As OleDbConnection
    'トランザクションオブジェクト
    Public txOLD As OleDbTransaction

#End Region
    'IDisposable
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには
#Region " 総件数確認"
    ''' <summary>
    ''' The DAO is built without an FxTransaction, unlike the writers below, so this delete is not
    ''' passed any transaction the caller has open.
    ''' </summary>
    Friend Sub DeleteTotalRecord()


        Using daoImp As New Dao_TSUSAN_SEISEKI

            daoImp.DeleteAll()

        End Using

    End Sub

#End Region
#Region " 総件数情報履歴 "
    Friend Function GetTotalRecordHis() As DataTable

        Dim ret As DataTable

        Using daoImp As New Dao_TSUSAN_SEISEKI

            ret = daoImp.FillBySyoriZumiFlg()

        End Using

        Return ret

    End Function
#End Region

#Region " insert " '(ダイアログで使用)
    Public Sub insert(ByVal dr As DataRow, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            daoImp.Insert_ex(dr)

        End Using

    End Sub
#End Region
#Region " insertHis " '総件数情報履歴用
    Public Sub insertHis(ByVal dt As DataTable, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            daoImp.InsertHis(dt)

        End Using

    End Sub

#End Region

#Region "update"

    Public Sub TotalRecordUpdate(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Dim dtf As New DataTable
        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            For i As Integer = 0 To dt.Rows.Count - 1

                ' Each row's 処理区分 picks the action: "0" inserts, "1" updates and "9" deletes. Any
                ' other value leaves the row untouched, and that includes a DBNull, which ToString
                ' turns into an empty string.
                Select Case dt.Rows(i).Item("処理区分").ToString
                    Case "0"    '追加
                        daoImp.Insert(dt.Rows(i))

                    Case "1"    '更新
                        ' For "1" the row's history is fetched first. If the result is Nothing or
                        ' has no rows, the row is skipped and no update runs. Only the first
                        ' history row is examined.
                        dtf = daoImp.FillByAll_Rireki(dt.Rows(i))
                        If Not dtf Is Nothing Then
                            If dtf.Rows.Count > 0 Then


                                ' A blank or DBNull 通算成績番号 selects flag "1"; anything else selects
                                ' "0". For example, a history row whose number is DBNull gives ""
                                ' from ToString, so Update(row, "1") runs.
                                If String.IsNullOrEmpty(dtf.Rows(0).Item("通算成績番号").ToString) Then
                                    '履歴DATAがない
                                    daoImp.Update(dt.Rows(i), "1")
                                Else
                                    '履歴DATAがある
                                    daoImp.Update(dt.Rows(i), "0")

                                End If

                            End If
                        End If
                    Case "9"    '削除
                        daoImp.Delete(dt.Rows(i))
                End Select

            Next


        End Using
    End Sub
    Public Sub UpdateSyoriZumiFlg(ByVal syoriKbn As String, ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            daoImp.UpdateHisSyoriZumiFlg(syoriKbn)

        End Using

    End Sub
    Public Sub UpdateSyoriZumiFlg_ALL(ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            daoImp.UpdateHisSyoriZumiFlg_ALL()

        End Using

    End Sub
#End Region
#Region " 通算成績情報 "
    ''' <summary>
    ''' 通算成績
    ''' </summary>
    ''' <remarks></remarks>
    Friend Function Get_TsusanSeiseki() As DataTable
        Dim dtRet As DataTable

        Using daoImp As New Dao_TSUSAN_SEISEKI

            dtRet = daoImp.FillAllSensyuseiseki_ALL

        End Using

        Return dtRet
    End Function

    Friend Sub Create_TsusanSeiseki(ByVal tblNM As String, ByVal dt As DataTable, _
                                    ByVal tran As FxTransaction)

        Using daoImp As New Dao_TSUSAN_SEISEKI(tran)

            ' Exiting here still disposes daoImp, because the check sits inside the Using. A
            ' Nothing table or one with zero rows writes nothing.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then
                Exit Sub
            End If

            daoImp.InsertTsusanSeiseki(dt)

        End Using


    End Sub

#End Region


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

End Class
