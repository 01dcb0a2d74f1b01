' Stand-in for NewZcxConverter.exe, the converter of old-version data files that SBB008 (データの保存／読込,
' 旧バージョンのデータ読込) starts: the conversion itself is not available here, so the window only says
' that it stands in for the converter and closes on its button.
Public Module Program

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New ConverterWindow())
    End Sub

End Module

Public Class ConverterWindow
    Inherits Form

    Private ReadOnly lblMessage As New Label
    Private WithEvents btnClose As New Button

    Public Sub New()
        Me.Text = "旧バージョンデータ変換"
        Me.ClientSize = New Size(420, 140)
        Me.FormBorderStyle = FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.StartPosition = FormStartPosition.CenterScreen

        With lblMessage
            .Location = New Point(16, 16)
            .Size = New Size(388, 60)
            .Text = "この画面は旧バージョンのデータ変換プログラム（NewZcxConverter）の代わりです。" & vbCrLf &
                    "データの変換は行いません。"
        End With

        With btnClose
            .Location = New Point(304, 96)
            .Size = New Size(100, 29)
            .Text = "閉じる"
        End With

        Me.Controls.Add(lblMessage)
        Me.Controls.Add(btnClose)
        Me.CancelButton = btnClose
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

End Class
