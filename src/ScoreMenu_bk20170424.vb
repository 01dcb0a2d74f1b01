' Main score menu form. A tree view picks a section: that hides every menu button, re-enables the
' five top selection buttons, then shows that section's buttons and paints a gradient background
' on the right panel. Each menu button opens its screen as a modal dialog that is disposed when it
' closes. On load, mode "1" takes each menu button's Enabled state from application settings, and
' the title gets the assembly version appended. Closing asks for confirmation, then deletes
' leftover report temp files. A pair of methods points the current user's TEMP and TMP at a TEMP
' folder on the system drive, later writes the saved values back, and broadcasts WM_SETTINGCHANGE
' after each change.
Imports System.Runtime.InteropServices
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports NCCommonLib.NCCommon
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Imports Microsoft.Win32

Public Class ScoreMenu_bk20170424
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' Integer copy of the enum's SMTO_NORMAL, so it can be passed straight to the Integer fuFlags
    ''' parameter of SendMessageTimeout.
    ''' </summary>
    Public Const SMTO_NORMAL As Integer = CInt(SendMessageTimeoutFlags.SMTO_NORMAL)

    ''' <summary>
    ''' Win32 SendMessageTimeout, declared with a string lParam so the broadcast can carry the name
    ''' of the changed registry section.
    ''' </summary>
    <DllImport("User32.dll")> _
    Private Shared Function SendMessageTimeout( _
        ByVal hWnd As IntPtr, _
        ByVal msg As Integer, _
        ByVal wParam As Integer, _
        ByVal lParam As String, _
        ByVal fuFlags As Integer, _
        ByVal uTimeout As Integer, _
        ByRef lpdwResult As IntPtr) As Integer
    End Function

    <DllImport("User32.dll")> _
    Private Shared Function SendMessage( _
        ByVal hwnd As IntPtr, _
        ByVal wMsg As Integer, ByVal wParam As Integer, _
        ByVal lParam As Integer) As Long

    End Function

    ''' <summary>
    ''' String-lParam overload declared with the Auto charset. Calls that pass Regkey_Name resolve
    ''' to this one rather than the Integer-lParam import above, and it returns the message result
    ''' as an IntPtr.
    ''' </summary>
    Public Declare Auto Function SendMessage Lib "user32.dll" (ByVal hwnd As System.IntPtr, _
    ByVal wMsg As Int32, ByVal wParam As Int32, _
    ByVal lParam As System.String) As System.IntPtr

    '変数宣言 2016/10/19
    Dim HWND_BROADCAST As IntPtr = New IntPtr(&HFFFF)
    ''' <summary>
    ''' 0x1A is the Win32 WM_SETTINGCHANGE message; sent to HWND_BROADCAST (0xFFFF), it reaches
    ''' every top-level window.
    ''' </summary>
    Dim WM_SETTINGCHANGE As Integer = &H1A
    Public dwReturnValue As Integer


    ''' <summary>
    ''' Raw registry text of TEMP, captured by SetTemporary_Folder before it is overwritten. It
    ''' stays Nothing if that capture failed, and RestoreTemporary_Folder then leaves TEMP alone.
    ''' </summary>
    Private _originalTemp_Path As String      'システム環境変数TEMP値
    Private _originalTmp_Path As String     'システム環境変数TMP値
    ''' <summary>
    ''' Serves twice: as the HKEY_CURRENT_USER subkey that holds per-user environment variables, and
    ''' as the lParam of WM_SETTINGCHANGE, which tells receivers that environment settings changed.
    ''' </summary>
    Private Const Regkey_Name = "Environment"

    ''' <summary>
    ''' Win32 flag values for SendMessageTimeout; only SMTO_NORMAL is used in this class.
    ''' </summary>
    Enum SendMessageTimeoutFlags As Integer
        SMTO_NORMAL = &H0
        SMTO_BLOCK = &H1
        SMTO_ABORTIFHUNG = &H2
        SMTO_NOTIMEOUTIFNOTHUNG = &H8
    End Enum

    ''' <summary>
    ''' Exposes the saved TEMP value. Whatever is set here is what RestoreTemporary_Folder writes
    ''' back, and setting Nothing makes it skip TEMP.
    ''' </summary>
    Property originalTemp_Path() As String
        Get
            Return _originalTemp_Path
        End Get
        Set(ByVal Value As String)
            _originalTemp_Path = Value
        End Set
    End Property

    ''' <summary>
    ''' Same contract as originalTemp_Path, for the TMP variable.
    ''' </summary>
    Property originalTmp_Path() As String
        Get
            Return _originalTmp_Path
        End Get
        Set(ByVal Value As String)
            _originalTmp_Path = Value
        End Set
    End Property

    ''' <summary>
    ''' The base OnLoad runs first, so MessageProvider and the base form setup are available before
    ''' the caption, title and button states below are set.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)


        '一覧(グリッド)へのボタンを表示するための処理 2016/12/20
        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_ScoreMenu

        '内容変更 2016/10/27
        Me.tsb01.Text = Me.MessageProvider("I0000").Text ' "閉じる(F12)"

        ' The version comes from the running assembly and is printed in its four-part
        ' Major.Minor.Build.Revision form after " Ver ", appended to the designer title.
        Dim assem As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim ver As Version = assem.GetName().Version
        'Textプロパティから既にあるタイトルを取得してそれに追加する
        Me.Text = Me.Text + " Ver " + ver.ToString

        ' Only mode "1" touches Enabled; any other txtMode text keeps the designer defaults. Each
        ' setting is turned to text and parsed, so "True" or "False" (any case) works, while any
        ' other text throws FormatException out of OnLoad.
        If Me.txtMode.Text = "1" Then
            Me.btn01.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Taikaimei_Enabled.ToString)
            Me.btn02.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Kaijyo_Enabled.ToString)
            Me.btn03.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_SinpanKirokuin_Enabled.ToString)
            Me.btn04.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Team_PlayerEnabled.ToString)
            Me.btn05.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Jyokyo_Enabled.ToString)
            Me.btn06.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Todoufuken_Enabled.ToString)
            Me.btn14.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_nkaisen_nshiai_Enabled.ToString)

            Me.btn07.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Kiroku_Enabled.ToString)
            Me.btn09.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Print_Enabled.ToString)
            Me.btn08.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_NewRecord_Enabled.ToString)
            Me.btn10.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_DataBackup_Enabled.ToString)
            Me.btn11.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_DataInitialize_Enabled.ToString)
        End If

    End Sub

    Private Sub btn20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using f As New SBE0201
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Every menu button handler follows one pattern: it opens its screen modally with this form as
    ''' owner, and Using disposes the dialog once ShowDialog returns.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click
        Using f As New SBE001
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn02.Click
        Using f As New SBE002
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn03.Click
        Using f As New SBE003
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn04.Click
        Using f As New SBE004
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn05.Click
        Using f As New SBV001
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn06.Click
        Using f As New SBE008
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn14.Click
        Using f As New SBE009
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn07_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn07.Click
        Using f As New SBE006
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn08.Click
        Using f As New SBR016
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn09.Click
        Using f As New SBR001
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn10.Click
        Using f As New SBB007
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11.Click
        Using f As New SBB008
            f.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Runs ZcxConverter.exe from the application's base directory. BaseDirectory normally ends
    ''' with a path separator, so plain concatenation gives a full path.
    ''' </summary>
    Private Sub btn15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CurrentDirectory As String = AppDomain.CurrentDomain.BaseDirectory()
        NCCommonLib.NCCommon.ExecCommandLine(CurrentDirectory & "ZcxConverter.exe", True, "", "", "")
    End Sub

    Private Sub btn12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Using f As New SBB009
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Answering Cancel to Q0008 sets e.Cancel and returns, so the form stays open and no temp
    ''' files are touched. Any other answer lets the close go on to the cleanup below.
    ''' </summary>
    Private Sub ScoreMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'メッセージ要求クエリーの確認
        If Me.MessageProvider("Q0008").Show = DialogResult.Cancel Then e.Cancel = True : Exit Sub

        Dim strPath As String = System.IO.Path.GetTempPath

        '印刷用テンポラリー・ファイルは全てクリアーする 2016/10/23
        '印刷処理に於いて作成したテンポラリー・ファイルは全て一括して削除する
        'デバック時（製品）のカレント *.rptを一括削除
        Try
            ' Dir returns an empty string when nothing matches the wildcard, so Kill runs only
            ' when at least one file exists. An error such as a locked file is swallowed, so
            ' cleanup never blocks closing.
            If Dir(strPath & "temp_*.rpt") <> "" Then
                Kill(strPath & "temp_*.rpt")
            End If
        Catch ex As Exception

        End Try

        'デバック時（開発）のカレント *.rptを一括削除
        Try
            ' Same check-then-delete for the ~cpe{*.tmp pattern, in its own Try, so a failure in
            ' the first pattern does not stop this one.
            If Dir(strPath & "~cpe{" & "*" & ".tmp") <> "" Then
                Kill(strPath & "~cpe{" & "*" & ".tmp")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Hands every key press to the base function-key dispatcher. Only the twelfth and last button
    ''' slot is filled, with btnClose; the eleven slots before it are Nothing.
    ''' </summary>
    Private Sub ScoreMenu_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Me.btnClose)
    End Sub

    ''' <summary>
    ''' Builds one SBR004Report and disposes it at once. Because DoWork runs on a worker thread,
    ''' that construction work is kept off the UI thread.
    ''' </summary>
    Private Sub bgWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        Dim report As ReportClass = New SBR004Report
        report.Dispose()
    End Sub

    ''' <summary>
    ''' Points the per-user TEMP and TMP registry values at "&lt;SystemDrive&gt;\TEMP", saving the
    ''' old text first, then tells all top-level windows through two broadcasts. The first is a
    ''' plain SendMessage; the second has a 2000 ms limit. Both broadcasts run even if every
    ''' registry step failed.
    ''' </summary>
    Private Sub SetTemporary_Folder()
        'Temporary_Folderを所定のパスに変更する-------------------------------------------------

        'システムドライブ取得
        '変数宣言 2016/10/20
        Dim lpdwResult As IntPtr
        ' For example, a SystemDrive of "C:" gives tmpPath "C:\TEMP". TEMP and TMP get the same
        ' folder.
        Dim drive As String = Environment.GetEnvironmentVariable("SystemDrive")

        'TEMPフォルダパス取得
        Dim tmpPath As String = drive & "\" & "TEMP"

        'システム環境変数TEMP取得/セット処理
        Dim rKey As RegistryKey = Nothing
        ' DoNotExpandEnvironmentNames keeps text such as %USERPROFILE%\... unexpanded, so the
        ' saved original can be written back verbatim. If TEMP is absent, GetValue gives Nothing
        ' and ToString throws. The Catch then skips the rest, leaving the original Nothing and
        ' TEMP unchanged.
        Try
            'Registry Keyを取得し変更処理を可能にする
            rKey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)

            '現在値であるシステム環境変数TEMPを取得しておく
            _originalTemp_Path = rKey.GetValue("TEMP", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames).ToString()

            'システム環境変数TEMPのディレクトリーが存在しないのであればディレクトリー作成
            If Directory.Exists(tmpPath) Then
            Else
                Directory.CreateDirectory(tmpPath)
            End If

            'システム環境変数TEMPのパスを変更する
            rKey.SetValue("TEMP", tmpPath)

        Catch e As Exception

        Finally
            If rKey IsNot Nothing Then rKey.Close()
        End Try

        'システム環境変数TMP取得/セット処理
        Try
            'Registry Keyを取得し変更処理を可能にする
            rKey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)

            '現在値であるシステム環境変数TMPを取得しておく
            _originalTmp_Path = rKey.GetValue("TMP", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames).ToString()

            'システム環境変数TMPのディレクトリーが存在しないのであればディレクトリー作成
            If Directory.Exists(tmpPath) Then
            Else
                ' The folder check repeats for TMP so this block stands alone; it is a no-op once
                ' the TEMP block created the folder. This second block reopens the key, because
                ' the first Finally already closed it.
                Directory.CreateDirectory(tmpPath)
            End If

            'システム環境変数TMPのパスを変更する
            rKey.SetValue("TMP", tmpPath)

        Catch e As Exception

        Finally
            If rKey IsNot Nothing Then rKey.Close()
        End Try

        'システム環境変数ブロードキャスト
        lpdwResult = SendMessage(HWND_BROADCAST, WM_SETTINGCHANGE, 0, Regkey_Name)
        ' The flags are SMTO_NORMAL. The 2000 ms limit stops a hung top-level window from
        ' blocking the broadcast indefinitely.
        SendMessageTimeout(HWND_BROADCAST, WM_SETTINGCHANGE, 0, Regkey_Name, SMTO_NORMAL, 2000, CType(dwReturnValue, IntPtr))

    End Sub

    ''' <summary>
    ''' Call this only after SetTemporary_Folder. A variable whose original was never stored is
    ''' left as it is, and any exception from the writes is swallowed.
    ''' </summary>
    Private Sub RestoreTemporary_Folder()
        '変数宣言 2016/10/20
        Dim lpdwResult As IntPtr

        '変更されたシステム環境変数TEMP/TMPを元に戻す-------------------------------------------------
        Dim rKey As RegistryKey = Nothing
        ' Originals are written as ExpandString, so unexpanded text such as %USERPROFILE% resolves
        ' again when read. SetTemporary_Folder's own writes used plain strings.
        Try
            'Registry Keyを取得し変更処理を可能にする
            rKey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)

            'システム環境変数TEMPのパスを元に戻す
            If _originalTemp_Path IsNot Nothing Then rKey.SetValue("TEMP", _originalTemp_Path, RegistryValueKind.ExpandString)

            'システム環境変数TMPのパスを元に戻す
            If _originalTmp_Path IsNot Nothing Then rKey.SetValue("TMP", _originalTmp_Path, RegistryValueKind.ExpandString)

        Catch e As Exception

        Finally
            ' After the key closes, a WM_SETTINGCHANGE broadcast goes out with no timeout, whether
            ' or not the writes succeeded.
            If rKey IsNot Nothing Then rKey.Close()
        End Try

        'システム環境変数ブロードキャスト
        lpdwResult = SendMessage(HWND_BROADCAST, WM_SETTINGCHANGE, 0, Regkey_Name)

    End Sub

    'イベント
    Private Sub TreeView1_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeView1.AfterSelect

        ' The order matters: the reset must come first, because reversing it would hide the
        ' buttons just shown and re-enable the selected section's top button.
        BTN_Visible_FALSE()
        BTN_Visible_TRUE()

    End Sub

    ''' <summary>
    ''' Resets state before BTN_Visible_TRUE applies one section. It hides the twelve section
    ''' buttons and re-enables all five top buttons, so only the newly chosen section's changes
    ''' remain.
    ''' </summary>
    Private Sub BTN_Visible_FALSE()
        '全てのボタンを不可視にする
        btn05.Visible = False
        btn01.Visible = False
        btn02.Visible = False
        btn03.Visible = False
        btn04.Visible = False
        btn06.Visible = False
        btn14.Visible = False
        btn07.Visible = False
        btn09.Visible = False
        btn08.Visible = False
        btn11.Visible = False
        btn10.Visible = False

        '上部の選択ボタンを全て使用可能にする
        btn101.Enabled = True
        btn102.Enabled = True
        btn103.Enabled = True
        btn104.Enabled = True
        btn105.Enabled = True

    End Sub

    ''' <summary>
    ''' Matches the selected node's Name against five fixed names. Each If is separate, but the
    ''' names differ, so at most one applies. For example, "報告書作成" shows btn09, btn08 and btn105,
    ''' disables btn103 and paints an Aqua-to-Green gradient. A name matching none leaves every
    ''' button hidden and the background unchanged.
    ''' </summary>
    Private Sub BTN_Visible_TRUE()
        'HOME-Click時の背景色を黄色にして登録状況表示を可視にする
        If Me.TreeView1.SelectedNode.Name = "windmill" Then
            Call COLOR_CREATE("Yellow")
            btn05.Visible = True
            btn105.Enabled = False

        End If
        '大会準備-Click時の背景色を青色にして中のボタンを可視にする
        If Me.TreeView1.SelectedNode.Name = "大会準備" Then
            Call COLOR_CREATE("Blue")
            btn01.Visible = True
            btn02.Visible = True
            btn03.Visible = True
            btn04.Visible = True
            btn06.Visible = True
            btn14.Visible = True
            btn101.Enabled = False
        End If

        '試合成績-Click時の背景色を水色にして中のボタンを可視にする
        If Me.TreeView1.SelectedNode.Name = "試合成績" Then
            Call COLOR_CREATE("LightBlue")
            btn07.Visible = True
            btn105.Visible = True
            btn102.Enabled = False
        End If

        '報告書作成-Click時の背景色を緑色にして中のボタンを可視にする
        If Me.TreeView1.SelectedNode.Name = "報告書作成" Then
            Call COLOR_CREATE("Green")
            btn09.Visible = True
            btn08.Visible = True
            btn105.Visible = True
            btn103.Enabled = False
        End If

        'データ操作-Click時の背景色を灰色にして中のボタンを可視にする
        If Me.TreeView1.SelectedNode.Name = "データ操作" Then
            Call COLOR_CREATE("LightGray")
            btn11.Visible = True
            btn10.Visible = True
            btn105.Visible = True
            btn104.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Paints a diagonal gradient from Aqua at the top-left to the named color at the bottom-right,
    ''' using PictureBox1's size, and installs it as the right panel's background. A color name
    ''' outside the five listed leaves the bitmap blank, and that blank bitmap still becomes the
    ''' background.
    ''' </summary>
    Private Sub COLOR_CREATE(ByVal iSTRCOLOR As String)
        ' A PictureBox1 with zero width or height makes the Bitmap constructor throw
        ' ArgumentException.
        Dim map As New Bitmap(PictureBox1.Width, PictureBox1.Height) '描画用ビットマップの作成
        Dim g As Graphics = Graphics.FromImage(map) 'ビットマップのGraphicsを作成                    
        ' Brush and fill both use VisibleClipBounds, so the gradient spans exactly the whole
        ' bitmap.
        If iSTRCOLOR = "Blue" Then
            Dim LGB As LinearGradientBrush = New LinearGradientBrush(g.VisibleClipBounds, Color.Aqua, Color.Blue, LinearGradientMode.ForwardDiagonal) 'グラデーション用ブラシを作成
            g.FillRectangle(LGB, g.VisibleClipBounds) 'ブラシの幅で描画範囲を塗りつぶす
            LGB.Dispose() 'ブラシのリソースを開放
            g.Dispose()
        ElseIf iSTRCOLOR = "Yellow" Then
            Dim LGB As LinearGradientBrush = New LinearGradientBrush(g.VisibleClipBounds, Color.Aqua, Color.Yellow, LinearGradientMode.ForwardDiagonal) 'グラデーション用ブラシを作成
            g.FillRectangle(LGB, g.VisibleClipBounds) 'ブラシの幅で描画範囲を塗りつぶす
            LGB.Dispose() 'ブラシのリソースを開放
            g.Dispose()
        ElseIf iSTRCOLOR = "LightBlue" Then
            Dim LGB As LinearGradientBrush = New LinearGradientBrush(g.VisibleClipBounds, Color.Aqua, Color.LightBlue, LinearGradientMode.ForwardDiagonal) 'グラデーション用ブラシを作成
            g.FillRectangle(LGB, g.VisibleClipBounds) 'ブラシの幅で描画範囲を塗りつぶす
            LGB.Dispose() 'ブラシのリソースを開放
            g.Dispose()
        ElseIf iSTRCOLOR = "Green" Then
            Dim LGB As LinearGradientBrush = New LinearGradientBrush(g.VisibleClipBounds, Color.Aqua, Color.Green, LinearGradientMode.ForwardDiagonal) 'グラデーション用ブラシを作成
            g.FillRectangle(LGB, g.VisibleClipBounds) 'ブラシの幅で描画範囲を塗りつぶす
            LGB.Dispose() 'ブラシのリソースを開放
            g.Dispose()
        ElseIf iSTRCOLOR = "LightGray" Then
            Dim LGB As LinearGradientBrush = New LinearGradientBrush(g.VisibleClipBounds, Color.Aqua, Color.LightGray, LinearGradientMode.ForwardDiagonal) 'グラデーション用ブラシを作成
            g.FillRectangle(LGB, g.VisibleClipBounds) 'ブラシの幅で描画範囲を塗りつぶす
            LGB.Dispose() 'ブラシのリソースを開放
            g.Dispose()
        End If

        ' The old image is captured before the swap and disposed only after the new bitmap is
        ' assigned, so the panel never holds a disposed image.
        Dim oldImage As Image = SplitContainer1.Panel2.BackgroundImage
        SplitContainer1.Panel2.BackgroundImage = map 'ビットマップを背景にする
        If oldImage IsNot Nothing Then oldImage.Dispose()
        ' ResizeRedraw repaints the whole form on every resize, and Opaque skips background
        ' erasing. These styles are reapplied on each call with the same effect.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.Opaque, True)

    End Sub

    ''' <summary>
    ''' The base OnResize is called, so layout runs and the Resize event is raised.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As System.EventArgs)
        MyBase.OnResize(e)

    End Sub

    ''' <summary>
    ''' Invalidates, lays out again, then invalidates once more, so a repaint is queued after layout
    ''' has settled the final sizes.
    ''' </summary>
    Private Sub Form1_ResizeEnd(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Invalidate()
        Me.PerformLayout()
        Me.Invalidate()
    End Sub

#Region "ボタンクリックイベント"
    ''' <summary>
    ''' The five top selection buttons run no code on click. They only carry the Enabled and Visible
    ''' state set by BTN_Visible_FALSE and BTN_Visible_TRUE.
    ''' </summary>
    Private Sub btn105_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn105.Click

    End Sub
    Private Sub btn101_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn101.Click

    End Sub
    Private Sub btn102_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn102.Click

    End Sub
    Private Sub btn103_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn103.Click

    End Sub
    Private Sub btn104_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn104.Click

    End Sub

#End Region


End Class
