' Stand-in for the settings editor NCCommonEdit.exe: shows every setting of AppSettings.xml (the file
' in this program's folder) as a key and its value, lets the values be changed and saves them back.

Public Module Program

    <STAThread>
    Public Sub Main()
        Application.EnableVisualStyles()
        Application.Run(New SettingsEditor(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AppSettings.xml")))
    End Sub

End Module

Public Class SettingsEditor
    Inherits Form

    Private ReadOnly _path As String
    Private _document As XDocument
    Private ReadOnly grdSettings As New DataGridView
    Private WithEvents btnSave As New Button
    Private WithEvents btnClose As New Button

    Public Sub New(ByVal settingsPath As String)
        _path = settingsPath
        Me.Text = "設定の編集 - " & Path.GetFileName(settingsPath)
        Me.ClientSize = New Size(560, 480)
        Me.StartPosition = FormStartPosition.CenterScreen

        With grdSettings
            .Dock = DockStyle.Fill
            .AllowUserToAddRows = False
            .AllowUserToDeleteRows = False
            .RowHeadersVisible = False
            .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            .Columns.Add("colKey", "項目")
            .Columns.Add("colValue", "値")
            .Columns(0).ReadOnly = True
            .Columns(0).FillWeight = 45
            .Columns(1).FillWeight = 55
        End With

        btnSave.Text = "保存(F9)"
        btnClose.Text = "終了(F12)"
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.Add(btnClose)
        buttons.Controls.Add(btnSave)
        Me.Controls.Add(grdSettings)
        Me.Controls.Add(buttons)
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        If Not File.Exists(_path) Then
            MessageBox.Show("設定ファイルがありません。" & vbCrLf & _path, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close()
            Return
        End If
        _document = XDocument.Load(_path)
        For Each setting As XElement In _document.Root.Elements()
            grdSettings.Rows.Add(setting.Name.LocalName, setting.Value)
        Next
    End Sub

    ''' <summary>Writes the grid's values into the settings file, keeping the order of its elements.</summary>
    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        grdSettings.EndEdit()
        For Each row As DataGridViewRow In grdSettings.Rows
            Dim value As Object = row.Cells(1).Value
            _document.Root.Element(XName.Get(CStr(row.Cells(0).Value), _document.Root.Name.NamespaceName)).Value = If(value Is Nothing, "", value.ToString())
        Next
        _document.Save(_path)
        MessageBox.Show("設定を保存しました。", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>F9 saves and F12 closes, also while a value is being edited.</summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, ByVal keyData As Keys) As Boolean
        Select Case keyData
            Case Keys.F9
                btnSave.PerformClick()
                Return True
            Case Keys.F12
                btnClose.PerformClick()
                Return True
        End Select
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function

End Class
