' Reads and rewrites a fixed set of tables for data transfer. Each Get function opens its own
' Dao_Export, pulls one whole table into a DataTable and disposes the DAO before returning the
' table. Each deleteInsert sub replaces one table's contents inside an FxTransaction supplied by
' the caller. It runs a delete, in most cases a counter reset, and then an insert of the passed
' DataTable's rows. The class keeps no state between calls beyond its dispose flag, so the methods
' need no calling order. This class never commits or rolls back the transaction; that stays with
' the caller.
Option Strict On

Imports NC.Fx.Data
Imports NC.Fx.ExceptionManagement

''' <summary>
''' Holds no connection or data of its own, so one instance can serve any number of calls, and
''' disposing it releases nothing.
''' </summary>
Public Class SBB001Service
    Implements IDisposable

#Region "Fill Existing Data"
    'T大会名テーブル
    Friend Function GetTaikaimei() As DataTable
        ' The result is assigned to the function name inside Using, so the DAO is disposed at End
        ' Using before the DataTable is returned. The returned table stays usable after that.
        ' Every Get function below follows this pattern.
        Using dao As New Dao_Export
            GetTaikaimei = dao.FillAll_Taikaimei
        End Using
        Return GetTaikaimei
    End Function
    'T大会名テーブル①②③④
    Friend Function GetTaikaimei1() As DataTable
        ' Each numbered variant calls its own FillAll method, so 1 to 4 reach different DAO reads
        ' rather than one read with a parameter.
        Using dao As New Dao_Export
            GetTaikaimei1 = dao.FillAll_TTaikaimei1
        End Using
        Return GetTaikaimei1
    End Function
    Friend Function GetTaikaimei2() As DataTable
        Using dao As New Dao_Export
            GetTaikaimei2 = dao.FillAll_TTaikaimei2
        End Using
        Return GetTaikaimei2
    End Function
    Friend Function GetTaikaimei3() As DataTable
        Using dao As New Dao_Export
            GetTaikaimei3 = dao.FillAll_TTaikaimei3
        End Using
        Return GetTaikaimei3
    End Function
    Friend Function GetTaikaimei4() As DataTable
        Using dao As New Dao_Export
            GetTaikaimei4 = dao.FillAll_TTaikaimei4
        End Using
        Return GetTaikaimei4
    End Function
    'M１~４テーブル
    Friend Function GetMT01() As DataTable
        ' The two-digit readers MT01 to MT04 and the one-digit readers MT1 to MT4 call different
        ' FillAll methods, so the two sets are not interchangeable.
        Using dao As New Dao_Export
            GetMT01 = dao.FillAll_MT01
        End Using
        Return GetMT01
    End Function
    Friend Function GetMT02() As DataTable
        Using dao As New Dao_Export
            GetMT02 = dao.FillAll_MT02
        End Using
        Return GetMT02
    End Function
    Friend Function GetMT03() As DataTable
        Using dao As New Dao_Export
            GetMT03 = dao.FillAll_MT03
        End Using
        Return GetMT03
    End Function
    Friend Function GetMT04() As DataTable
        Using dao As New Dao_Export
            GetMT04 = dao.FillAll_MT04
        End Using
        Return GetMT04
    End Function
    Friend Function GetMT1() As DataTable
        Using dao As New Dao_Export
            GetMT1 = dao.FillAll_MT1
        End Using
        Return GetMT1
    End Function
    Friend Function GetMT2() As DataTable
        Using dao As New Dao_Export
            GetMT2 = dao.FillAll_MT2
        End Using
        Return GetMT2
    End Function
    Friend Function GetMT3() As DataTable
        Using dao As New Dao_Export
            GetMT3 = dao.FillAll_MT3
        End Using
        Return GetMT3
    End Function
    Friend Function GetMT4() As DataTable
        Using dao As New Dao_Export
            GetMT4 = dao.FillAll_MT4
        End Using
        Return GetMT4
    End Function
    'T記録①②③④
    Friend Function GetTKiroku1() As DataTable
        ' The T記録 readers follow the same pattern, one FillAll call per number.
        Using dao As New Dao_Export
            GetTKiroku1 = dao.FillAll_TKiroku1
        End Using
        Return GetTKiroku1
    End Function
    Friend Function GetTKiroku2() As DataTable
        Using dao As New Dao_Export
            GetTKiroku2 = dao.FillAll_TKiroku2
        End Using
        Return GetTKiroku2
    End Function
    Friend Function GetTKiroku3() As DataTable
        Using dao As New Dao_Export
            GetTKiroku3 = dao.FillAll_TKiroku3
        End Using
        Return GetTKiroku3
    End Function
    Friend Function GetTKiroku4() As DataTable
        Using dao As New Dao_Export
            GetTKiroku4 = dao.FillAll_TKiroku4
        End Using
        Return GetTKiroku4
    End Function
#End Region

#Region "Delete and Insert"

    'Delete and Insert 
    Friend Sub deleteInsert_MT1(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        ' The DAO is built on the caller's transaction, so the delete, the reset and the insert
        ' all run under it. If any step throws, the later steps are skipped, the DAO is still
        ' disposed, and the exception reaches the caller.
        Using dao As New Dao_Import(tran)
            ' The delete runs first, so the table's old contents are cleared before dt is written.
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                ' The reset is called on dao, so it runs on the same transaction as the delete and
                ' insert. It comes after the delete and before the insert, so the new rows are
                ' added after the counter named by resetField has been reset.
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            ' The rows written come from dt as passed in; this sub does not filter or change them.
            dao.Insert_MT1(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_MT2(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.Insert_MT2(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_MT3(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.Insert_MT3(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_MT4(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.Insert_MT4(dt)
        End Using
    End Sub
    ''' <summary>
    ''' MT01 goes straight from delete to insert with no counter reset, unlike MT02 to MT04 and MT1
    ''' to MT4.
    ''' </summary>
    Friend Sub deleteInsert_MT01(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            dao.Insert_MT01(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_MT02(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        ' Same delete, reset and insert order as the MT1 to MT4 subs, all on the caller's
        ' transaction.
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using

            dao.Insert_MT02(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_MT03(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using

            dao.Insert_MT03(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_MT04(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.Insert_MT04(dt)
        End Using
    End Sub
    'T記録のinsert１②③④
    Friend Sub deleteInsert_TKiroku1(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        ' The T記録 subs keep the same order as the MT subs: delete, then reset resetField, then
        ' insert dt.
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.InsertTKiroku1(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_TKiroku2(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.InsertTKiroku2(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_TKiroku3(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.InsertTKiroku3(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_TKiroku4(ByVal tblNM As String, ByVal resetField As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            Using dao1 As New Dao_Import
                dao.ResetAutoNumber(tblNM, resetField)
            End Using
            dao.InsertTKiroku4(dt)
        End Using
    End Sub
    'T大会名のinsert 
    Friend Sub deleteInsert_TTaikaimei1(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        ' The T大会名 subs take no resetField and reset no counter; they only delete and then insert
        ' dt under the caller's transaction.
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            dao.InsertTTaikaimei1(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_TTaikaimei2(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            dao.InsertTTaikaimei2(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_TTaikaimei3(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            dao.InsertTTaikaimei3(dt)
        End Using
    End Sub
    Friend Sub deleteInsert_TTaikaimei4(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dao As New Dao_Import(tran)
            dao.Delete(tblNM, "")
            dao.InsertTTaikaimei4(dt)
        End Using
    End Sub
#End Region

#Region "Reset Counter"

    ''' <summary>
    ''' Lets a caller reset a counter on its own, inside its own transaction. The Integer result is
    ''' whatever the DAO's ResetAutoNumber returns, passed through unchanged.
    ''' </summary>
    Friend Function ResetAutoNumber(ByVal tblNM As String, ByVal columnNM As String, ByVal tran As FxTransaction) As Integer
        Using dao As New Dao_Import(tran)
            ResetAutoNumber = dao.ResetAutoNumber(tblNM, columnNM)
        End Using
    End Function

#End Region

#Region "IDisposable Support"
    ''' <summary>
    ''' Starts False and becomes True on the first Dispose call.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        ' On a second Dispose call the flag is already True, so the body is skipped. With no owned
        ' resources, the disposing branch has nothing to release.
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        ' This assignment sits outside the If, so the flag ends True after every call, whether
        ' disposing is True or False.
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        ' Takes this instance off the finalization queue, so a finalizer added in a derived class
        ' would not run again after an explicit Dispose.
        GC.SuppressFinalize(Me)
    End Sub
#End Region


End Class
