''' <summary>
''' 大会記録の印刷: prints this tournament's records (Ｔ記録今回) and the all-time new records (Ｔ記録新),
''' and writes the new records to an Excel book, all through SBR016Service.
''' </summary>
Public Class SBR016

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        Me.Text = "大会記録の印刷"
    End Sub

    Private Sub btnKonkai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKonkai.Click
        Me.Cursor = Cursors.WaitCursor
        Using service As New SBR016Service
            service.PrintReport_Konkai()
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNew.Click
        Me.Cursor = Cursors.WaitCursor
        Using service As New SBR016Service
            service.PrintReport_New(False)
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnxls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnxls.Click
        Me.Cursor = Cursors.WaitCursor
        Using service As New SBR016Service
            service.PrintReport_New(True)
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Call ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub SBR016_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' F1 今回の記録印刷, F3 新記録印刷, F8 新記録Excel出力, F12 終了 (as in SBR017/SBR018).
        NCCommon.functionKey_ButtonClick(e, Me.btnKonkai, , Me.btnNew, , , , , Me.btnxls, , , , Me.btnClose)
    End Sub

End Class
