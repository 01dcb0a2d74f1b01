' Shows a read-only summary of the tournament's registration status. On load, it fetches one
' DataTable from SBV001Service and copies the first row's columns into labels. If there is no
' data, it shows message E0111 and closes the form. The close button and key presses are routed to
' inherited handlers.
Imports NC.Fx.Windows.Forms
Imports NCCommonLib
Imports SoftBallScore.BT
Imports NC.Fx.BT
Imports NC.Fx

Public Class SBV001

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        Me.Text = "登録状況表示"
        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBV001

        SetTourokujyokyoi()

    End Sub

    Private Sub SetTourokujyokyoi()

        Dim dtTemp As DataTable
        ' The Using block disposes the service as soon as this single query returns.
        Using sv As New SBV001Service
            dtTemp = sv.GetTourokujyo()
        End Using

        ' A Nothing table and an empty table both take the error branch; when there are several
        ' rows, only row 0 is read.
        If Not dtTemp Is Nothing AndAlso dtTemp.Rows.Count() <> 0 Then
            lblTaikaimei.Text = dtTemp.Rows(0)("大会名").ToString
            lblkiteisiaisu.Text = dtTemp.Rows(0)("規定試合数").ToString
            lblkiteidasekisu.Text = dtTemp.Rows(0)("規定打席").ToString
            lblkiteiininng.Text = dtTemp.Rows(0)("規定投球ｲﾆﾝｸﾞ").ToString
            lblkaijyosu.Text = dtTemp.Rows(0)("会場数").ToString
            lblshinpansu.Text = dtTemp.Rows(0)("審判記録員数").ToString
            lblteamsu.Text = dtTemp.Rows(0)("チーム数").ToString
            lblsensyusu.Text = dtTemp.Rows(0)("選手数").ToString
            lblshiaisu.Text = dtTemp.Rows(0)("試合数").ToString
        Else
            'データがない場合

            MessageProvider("E0111").Show()

            Me.Close()
        End If

    End Sub


    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' This handler is wired to btnClose despite its name, and passes the form's Type rather
        ' than the button as the sender.
        Me.ToolStripMenuItem_Click(Me.GetType(), e)

    End Sub


    Private Sub SBV001_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Only the twelfth button slot after the key event is filled (btnClose); the other eleven
        ' are Nothing.
        functionKey_ButtonClick(e _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Nothing _
                                , Me.btnClose _
                                )
    End Sub

    Sub New()

        ' この設計ツールで必要です。
        InitializeComponent()

    End Sub

End Class
