''' <summary>
''' 通算成績情報作成: builds the career records (通算成績) through SBB009Service. rdo01 makes them anew
''' from the player records (選手成績) of every tournament held in the data; rdo02 applies the changes
''' logged in 通算成績履歴 since the last run (処理区分 "0" add, "1" update, "9" delete). Either way the
''' logged changes are marked as processed (処理済フラグ), so they are not applied twice.
''' </summary>
Public Class SBB009
    Inherits AbsInputForm

    Dim Transaction As New NC.Fx.Data.FxTransaction

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        Me.Text = "通算成績情報作成"
        _helpPos = AppSettings.Instance.HelpPOS_SBB009

        ShowHisCount()
    End Sub

    ''' <summary>Shows how many logged changes wait to be applied.</summary>
    Private Sub ShowHisCount()
        Dim dt As DataTable
        Using service As New SBB009Service
            dt = service.GetTotalRecordHis()
        End Using
        If dt Is Nothing Then
            lbl01.Text = "0件"
        Else
            lbl01.Text = dt.Rows.Count.ToString & "件"
        End If
    End Sub

    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click

        Dim syoriNm As String = If(rdo01.Checked, "通算成績の作成", "通算成績履歴の反映")

        If Me.MessageProvider("Q0015", syoriNm & "を開始します。").Show() <> DialogResult.OK Then
            Me.MessageProvider("I1009").Show()
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Try
            Using service As New SBB009Service
                If rdo01.Checked Then
                    ' The old career records are emptied first; the delete runs on its own connection.
                    service.DeleteTotalRecord()
                End If

                If Transaction IsNot Nothing Then
                    Transaction.BeginTransaction()
                End If

                If rdo01.Checked Then
                    service.Create_TsusanSeiseki("通算成績", service.Get_TsusanSeiseki(), Transaction)
                Else
                    service.TotalRecordUpdate(service.GetTotalRecordHis(), Transaction)
                End If
                service.UpdateSyoriZumiFlg("1", Transaction)
            End Using

            Transaction.Commit()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9201", syoriNm, ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
            Exit Sub
        End Try

        Me.Cursor = Cursors.Default
        ShowHisCount()
        Me.MessageProvider("I0001").Show()

    End Sub

    ''' <summary>通算成績番号の編集 (SBE010).</summary>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click
        Using form As New SBE010
            form.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub SBB009_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' 実行 on F10 and 終了 on F12, as on their captions.
        NCCommon.functionKey_ButtonClick(e, , , , , , , , , , cmd01, , btnClose)
    End Sub

End Class
