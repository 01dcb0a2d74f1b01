''' <summary>
''' 処理中ダイアログ: a small modeless window that a long run shows while it works (SBR017 今回の記録抽出).
''' The caller chooses which parts are visible (pic01 the busy animation, picInfo/picError the
''' information/error marks, prg01/prg02 progress bars, btn01 a close button) and writes lbl01.
''' </summary>
Public Class ProcessInfo
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' pic01, picInfo and picError overlap at one spot, so show only one at a time.
    ''' </summary>
    Friend WithEvents pic01 As System.Windows.Forms.PictureBox
    Friend WithEvents picInfo As System.Windows.Forms.PictureBox
    Friend WithEvents picError As System.Windows.Forms.PictureBox
    Friend WithEvents lbl01 As System.Windows.Forms.Label
    Friend WithEvents prg01 As System.Windows.Forms.ProgressBar
    Friend WithEvents prg02 As System.Windows.Forms.ProgressBar
    Friend WithEvents btn01 As System.Windows.Forms.Button

    ''' <summary>
    ''' pic01 gets its animation only if images\ajax-loader.gif exists under the application base
    ''' folder; otherwise it stays blank.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub InitializeComponent()
        Me.pic01 = New System.Windows.Forms.PictureBox
        Me.picInfo = New System.Windows.Forms.PictureBox
        Me.picError = New System.Windows.Forms.PictureBox
        Me.lbl01 = New System.Windows.Forms.Label
        Me.prg01 = New System.Windows.Forms.ProgressBar
        Me.prg02 = New System.Windows.Forms.ProgressBar
        Me.btn01 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'pic01
        '
        Me.pic01.Location = New System.Drawing.Point(16, 20)
        Me.pic01.Name = "pic01"
        Me.pic01.Size = New System.Drawing.Size(32, 32)
        Me.pic01.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Dim loader As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "images", "ajax-loader.gif")
        If IO.File.Exists(loader) Then Me.pic01.Image = System.Drawing.Image.FromFile(loader)
        '
        'picInfo
        '
        Me.picInfo.Location = New System.Drawing.Point(16, 20)
        Me.picInfo.Name = "picInfo"
        Me.picInfo.Size = New System.Drawing.Size(32, 32)
        Me.picInfo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picInfo.Image = System.Drawing.SystemIcons.Information.ToBitmap()
        '
        'picError
        '
        Me.picError.Location = New System.Drawing.Point(16, 20)
        Me.picError.Name = "picError"
        Me.picError.Size = New System.Drawing.Size(32, 32)
        Me.picError.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.picError.Image = System.Drawing.SystemIcons.Error.ToBitmap()
        '
        'lbl01
        '
        Me.lbl01.Location = New System.Drawing.Point(60, 12)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(330, 64)
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'prg01
        '
        Me.prg01.Location = New System.Drawing.Point(16, 84)
        Me.prg01.Name = "prg01"
        Me.prg01.Size = New System.Drawing.Size(374, 16)
        '
        'prg02
        '
        Me.prg02.Location = New System.Drawing.Point(16, 106)
        Me.prg02.Name = "prg02"
        Me.prg02.Size = New System.Drawing.Size(374, 16)
        '
        'btn01
        '
        Me.btn01.Location = New System.Drawing.Point(290, 130)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(100, 27)
        Me.btn01.Text = "閉じる"
        '
        'ProcessInfo
        '
        Me.ClientSize = New System.Drawing.Size(406, 166)
        Me.Controls.Add(Me.pic01)
        Me.Controls.Add(Me.picInfo)
        Me.Controls.Add(Me.picError)
        Me.Controls.Add(Me.lbl01)
        Me.Controls.Add(Me.prg01)
        Me.Controls.Add(Me.prg02)
        Me.Controls.Add(Me.btn01)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.ControlBox = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        Me.Name = "ProcessInfo"
        Me.ResumeLayout(False)
    End Sub

    ''' <summary>
    ''' With ControlBox off, this button is the visible way to close the form.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click
        Me.Close()
    End Sub

End Class
