Option Strict On

Imports NC.Fx.Data
Imports NC.Fx.ExceptionManagement


''' <summary>
''' Read-only source for spreadsheet output: pitcher and batter rankings plus the prefecture and
''' round lists. Each call opens and disposes its own Dao_Export.
''' </summary>
Public Class SBB004Service
    Implements IDisposable

#Region "Views"
    'Pitcher Ransk View
    Friend Function GetExcelTransfer_Pitcher() As DataTable
        Using dao As New Dao_Export
            ' The table stays usable after the Dao is disposed, because a DataTable keeps its
            ' rows in memory.
            GetExcelTransfer_Pitcher = dao.ExcelTransfer_Pitcher
        End Using
        Return GetExcelTransfer_Pitcher
    End Function
    'Batter Ransk View
    Friend Function GetExcelTransfer_Batter() As DataTable
        Using dao As New Dao_Export
            GetExcelTransfer_Batter = dao.ExcelTransfer_Batter
        End Using
        Return GetExcelTransfer_Batter
    End Function
#End Region

    Friend Function GetExcelTransfer_Todoufuken() As DataTable
        Using dao As New Dao_Export
            GetExcelTransfer_Todoufuken = dao.FillAll_TTodoufuken
        End Using
        Return GetExcelTransfer_Todoufuken
    End Function
    Friend Function GetExcelTransfer_Tnkaisen() As DataTable
        Using dao As New Dao_Export
            GetExcelTransfer_Tnkaisen = dao.FillAll_Tnkaisen
        End Using
        Return GetExcelTransfer_Tnkaisen
    End Function
#Region "Reset"

    'Reset AutoCount
    Friend Function ResetAutoNumber(ByVal tblNM As String, ByVal columnNM As String) As Integer
        ' Unlike SBB001Service.ResetAutoNumber, this overload takes no transaction, so the
        ' reset is not tied to any import transaction.
        Using dao As New Dao_Export
            ResetAutoNumber = dao.ResetAutoNumber(tblNM, columnNM)
        End Using
    End Function

#End Region

#Region "IDisposable Support"
    ''' <summary>
    ''' There is nothing to release. The flag only records that Dispose has run.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub

    ' This code added by Visual Basic to correctly implement the disposable pattern.
    Public Sub Dispose() Implements IDisposable.Dispose
        ' Do not change this code.  Put cleanup code in Dispose(disposing As Boolean) above.
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
