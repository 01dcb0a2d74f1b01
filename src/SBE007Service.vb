' Reads through Dao_TAIKAIMEI and Dao_SHINPAN_KIROKUIN, and writes an edited table back through
' Dao_TAIKAIMEI, opening a fresh DAO in a Using block for each call. Only Update joins the
' caller's FxTransaction; the two reads run without one.
Imports NC.Fx.Data

''' <summary>
''' SBE007Service の概要の説明です
''' </summary>
Public Class SBE007Service
    Implements IDisposable

    '-------------------------------------------------------------

    Friend Function GetTaikaimei() As DataTable
        Using dao As New Dao_TAIKAIMEI
            Return dao.Fill_Kiroku_2gou()
        End Using
    End Function


    Friend Function GetHoukokusya() As DataTable
        Using dao As New Dao_SHINPAN_KIROKUIN
            ' FillByHoukokusya is called without parentheses, which Visual Basic allows for a call
            ' with no arguments.
            Return dao.FillByHoukokusya
        End Using
    End Function

    Friend Sub Update(dt As DataTable, _
                      tran As FxTransaction)
        ' dt is passed whole to Update_Kiroku2Gou, the write counterpart of the Fill_Kiroku_2gou
        ' read in GetTaikaimei.
        Using dao As New Dao_TAIKAIMEI(tran)
            dao.Update_Kiroku2Gou(dt)
        End Using
    End Sub

#Region "IDisposable Support"
    ''' <summary>
    ''' Dispose(Boolean) sets this flag once; the class holds no other resources.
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
