' Returns the rows that Dao_TAIKAIMEI.FillAll_Tourokujyokyo produces, opening and disposing the
' DAO within one call. The class keeps no state beyond its dispose flag.
Imports System.Environment
Imports NC.Fx.Data
Imports NC.Fx.Windows
Imports NCCommonLib

Public Class SBV001Service
    Implements IDisposable

    ''' <summary>
    ''' 全件データ取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTourokujyo() As DataTable
        Dim ret As DataTable
        Using dao As New Dao_TAIKAIMEI
            ' The parameterless method is called without parentheses, which Visual Basic allows,
            ' and its table is returned unchanged.
            ret = dao.FillAll_Tourokujyokyo
        End Using
        Return ret
    End Function

#Region "IDisposable Support"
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
        GC.SuppressFinalize(Me)
    End Sub
#End Region
#End Region
End Class
