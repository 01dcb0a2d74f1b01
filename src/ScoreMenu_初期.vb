' A main menu form whose buttons each open another screen as a modal dialog, one of them launching
' a converter executable from the application folder. OnLoad adds the assembly version to the
' title and, in mode "1", switches buttons on or off from application settings. On closing it asks
' for confirmation and, unless cancelled, deletes report temp files from the temp folder. Two
' helpers point the per-user TEMP and TMP variables in the registry at a TEMP folder on the system
' drive and put them back. They share the backup fields, so SetTemporary_Folder must run before
' RestoreTemporary_Folder for anything to be restored.
Imports NCCommonLib
Imports NC.Fx
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Runtime.InteropServices.Marshal
Imports System.Drawing.Imaging
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows
Imports System.IO
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class ScoreMenu_初期

    ''' <summary>
    ''' Zero, passed as the wParam of both WM_SETTINGCHANGE broadcasts; the enum member of the same
    ''' name is what goes into the flags argument.
    ''' </summary>
    Public Const SMTO_NORMAL As Integer = &H0&

    ''' <summary>
    ''' The Win32 broadcast handle 0xFFFF, so the message reaches every top-level window rather than
    ''' one.
    ''' </summary>
    Private HWND_BROADCAST As IntPtr = New IntPtr(&HFFFF)
    Private WM_SETTINGCHANGE As Integer = &H1A
    ''' <summary>
    ''' Receives the per-window result slot filled by SendMessageTimeout in SetTemporary_Folder.
    ''' </summary>
    Public dwReturnValue As Integer

    Private _originalTemp_Path As String
    ''' <summary>
    ''' Holds TEMP exactly as stored in the registry, with %...% placeholders unexpanded, as read by
    ''' SetTemporary_Folder; Nothing means no backup was taken.
    ''' </summary>
    Public Property originalTemp_Path() As String
        Get
            Return _originalTemp_Path
        End Get
        Set(ByVal value As String)
            _originalTemp_Path = value
        End Set
    End Property

    Private _originalTmp_Path As String
    ''' <summary>
    ''' Same as originalTemp_Path but for TMP.
    ''' </summary>
    Public Property originalTmp_Path() As String
        Get
            Return _originalTmp_Path
        End Get
        Set(ByVal value As String)
            _originalTmp_Path = value
        End Set
    End Property

    ''' <summary>
    ''' 環境変数のレジストリサブキー名
    ''' </summary>
    ''' <remarks></remarks>
    Private Const Regkey_Name As String = "Environment"

    ''' <summary>
    ''' システムに変更を通知するメソッド
    ''' </summary>
    ''' <param name="hWnd"></param>
    ''' <param name="msg"></param>
    ''' <param name="wParam"></param>
    ''' <param name="lParam"></param>
    ''' <param name="fuFlags"></param>
    ''' <param name="uTimeout"></param>
    ''' <param name="lpdwResult"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DllImport("User32.dll", EntryPoint:="SendMessageTimeout")> _
    Private Shared Function SendMessageTimeout(ByVal hWnd As IntPtr, ByVal msg As Int32, ByVal wParam As Int32, ByVal lParam As String, ByVal fuFlags As Int32, ByVal uTimeout As Int32, ByRef lpdwResult As IntPtr) As Int32
    End Function

    ''' <summary>
    ''' メッセージ送信
    ''' </summary>
    ''' <param name="hwnd"></param>
    ''' <param name="wMsg"></param>
    ''' <param name="wParam"></param>
    ''' <param name="lParam"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    <DllImport("User32.dll", EntryPoint:="SendMessage")> _
    Private Shared Function SendMessage(ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Long
    End Function

    ''' <summary>
    ''' The overload chosen by both broadcasts, because Regkey_Name is a String; Auto marshals it as
    ''' a Unicode string, so receivers get "Environment" as the name of the changed area.
    ''' </summary>
    Declare Auto Function SendMessage Lib "user32.dll" ( _
                    ByVal hwnd As IntPtr, ByVal wMsg As Int32, _
                    ByVal wParam As Int32, _
                    ByVal lParam As String) As IntPtr


#Region " フォームイベント関連 "

    ''' <summary>
    ''' フォームのロード
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)

        ' Called first so Load handlers run before the changes below, which therefore win for the
        ' title and button states.
        MyBase.OnLoad(e)

        ' ウィンドウの表示位置
        Me._helpPos = AppSettings.Instance.HelpPOS_ScoreMenu

        Me.tsb01.Text = Me.MessageProvider("I0000").Text

        ' タイトルバーにアセンブリ情報中のバージョンを表示
        Dim assembly As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        Dim ver As System.Version = assembly.GetName().Version
        Me.Text = Me.Text & " Ver " + ver.ToString()

        ' メニュー表示切り替え
        If Me.txtMode.Text = "1" Then
            ' Only in mode "1": each setting is turned into text and parsed, so only "True" or
            ' "False" (any case) is accepted; anything else, such as "1" or an empty value, throws
            ' FormatException out of OnLoad. In other modes the buttons keep their designer state,
            ' and btn15 and btnClose are never changed here.
            btn01.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Taikaimei_Enabled.ToString())
            btn02.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Kaijyo_Enabled.ToString())
            btn03.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_SinpanKirokuin_Enabled.ToString())
            btn04.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Team_PlayerEnabled.ToString())
            btn05.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Jyokyo_Enabled.ToString())
            btn06.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Todoufuken_Enabled.ToString())
            btn14.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_nkaisen_nshiai_Enabled.ToString())
            btn07.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Kiroku_Enabled.ToString())
            btn09.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_Print_Enabled.ToString())
            btn08.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_NewRecord_Enabled.ToString())
            btn10.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_DataBackup_Enabled.ToString())
            btn11.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_DataInitialize_Enabled.ToString())
            btn12.Enabled = Boolean.Parse(AppSettings.Instance.MyTeam_Button_TotalRecord_Enabled.ToString())
        End If

    End Sub

    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click

        ' Every menu button follows this pattern: ShowDialog(Me) blocks with the menu as owner,
        ' and Using disposes the dialog as soon as it closes, so each click gets a fresh instance.
        Using dialogF As New SBE001
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click

        Using dialogF As New SBE002
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn03.Click

        Using dialogF As New SBE003
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn04.Click

        Using dialogF As New SBE004
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn05_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn05.Click

        Using dialogF As New SBV001
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn06_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn06.Click

        Using dialogF As New SBE008
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn14_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn14.Click

        Using dialogF As New SBE009
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn07.Click

        Using dialogF As New SBE006
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn08.Click

        Using dialogF As New SBR016
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn09.Click

        Using dialogF As New SBR001
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn10_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn10.Click

        Using dialogF As New SBB007
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn11.Click

        Using dialogF As New SBB008
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn15_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn15.Click

        ' BaseDirectory normally ends with a separator, so the file name is appended directly to
        ' form a path inside the application folder.
        Dim ExePath As String = System.AppDomain.CurrentDomain.BaseDirectory

        NCCommon.ExecCommandLine(ExePath & "ZcxConverter.exe", True, "", "", "")

    End Sub

    Private Sub btn12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn12.Click

        Using dialogF As New SBB009
            dialogF.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnClose.Click

        Me.Close()

    End Sub


    Private Sub ScoreMenu_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)

        ' A Cancel answer keeps the form open and skips the cleanup; any other answer lets the
        ' close go ahead.
        If Me.MessageProvider("Q0008").Show() = DialogResult.Cancel Then
            e.Cancel = True
            Exit Sub
        End If

        ' GetTempPath ends with a backslash, so the wildcard patterns below can be appended
        ' directly.
        Dim TmpPath As String = System.IO.Path.GetTempPath
        ' 印刷時に生成した一時ファイルの削除処理

        Try
            ' The file check comes first because Kill throws when no file matches. Each pattern
            ' has its own Try, so a locked or failing file in one set still lets the other set be
            ' deleted, and errors never stop the form from closing.
            If Directory.GetFiles(TmpPath, "temp_*.rpt").Length > 0 Then
                Kill(TmpPath & "temp_*.rpt")
            End If
        Catch ex As Exception

        End Try

        Try
            If Directory.GetFiles(TmpPath, "~cpe{*.tmp").Length > 0 Then
                Kill(TmpPath & "~cpe{*.tmp")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Twelve button slots follow e, in order; only the last one holds a button, btnClose.
    ''' </summary>
    Private Sub ScoreMenu_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

        ' ファンクションキーのイベント
        ' 全てのボタンを定義する必要がある為 未使用のボタンにはNothingを指定
        NCCommon.functionKey_ButtonClick(e, _
                    Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, _
                    btnClose)

    End Sub

    Private Sub bgWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork

        ' Only creates the report object and disposes it on the worker thread; nothing is returned
        ' through e.Result.
        Dim rpt As ReportClass = New SBR004Report
        rpt.Dispose()

    End Sub

    Private Sub SetTemporary_Folder()

        Dim rtn As IntPtr
        ' For example, SystemDrive "C:" gives Temp_Path "C:\TEMP", used for both TEMP and TMP.
        Dim TempPath As String = System.Environment.GetEnvironmentVariable("SystemDrive")
        Dim tmpRootName As String = "TEMP"
        Dim Temp_Path As String = TempPath & "\" & tmpRootName

        Dim regkey As RegistryKey = Nothing
        ' Runs separately from the TMP block, so a failure here still lets TMP be changed. If TEMP
        ' is absent, GetValue returns Nothing and ToString throws before SetValue, leaving TEMP
        ' and its backup untouched. DoNotExpandEnvironmentNames keeps the stored placeholders so
        ' the restore can write them back as they were; the new value is written as a plain
        ' string.
        Try
            ' 環境変数TEMPの変更
            regkey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)

            ' バックアップ
            _originalTemp_Path = regkey.GetValue("TEMP", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames).ToString

            '' ディレクトリ
            If Directory.Exists(Temp_Path) Then
            Else
                '' フォルダ生成
                Directory.CreateDirectory(Temp_Path)
            End If

            ' 設定
            regkey.SetValue("TEMP", Temp_Path)

        Catch ex As Exception

        Finally
            If regkey IsNot Nothing Then regkey.Close()
        End Try

        Dim regkey2 As RegistryKey = Nothing
        ' Same steps as for TEMP; the folder check is repeated so this block still works if the
        ' TEMP block failed before creating the folder.
        Try
            ' 環境変数TMPの変更
            regkey2 = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)

            ' バックアップ
            _originalTmp_Path = regkey2.GetValue("TMP", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames).ToString

            '' ディレクトリ
            If Directory.Exists(Temp_Path) Then
            Else
                '' フォルダ生成
                Directory.CreateDirectory(Temp_Path)
            End If

            ' 設定
            regkey2.SetValue("TMP", Temp_Path)

        Catch ex As Exception

        Finally
            If regkey2 IsNot Nothing Then regkey2.Close()
        End Try

        ' 変更をシステムに通知
        rtn = SendMessage(HWND_BROADCAST, WM_SETTINGCHANGE, SMTO_NORMAL, Regkey_Name)
        ' The change is broadcast twice: once without a limit, then with SendMessageTimeout giving
        ' each window up to 2000 ms to respond.
        SendMessageTimeout(HWND_BROADCAST, WM_SETTINGCHANGE, SMTO_NORMAL, Regkey_Name, SendMessageTimeoutFlags.SMTO_NORMAL, 2000, dwReturnValue)

    End Sub

    ''' <summary>
    ''' Writes both backups back as ExpandString so placeholders such as %USERPROFILE% expand again,
    ''' then broadcasts once without a timeout. Any registry error is swallowed and the broadcast
    ''' still happens.
    ''' </summary>
    Private Sub RestoreTemporary_Folder()

        Dim regkey As RegistryKey = Nothing
        ' SetValue throws on a Nothing value, so a variable whose backup was never taken is
        ' skipped.
        Try

            ' 環境変数の変更
            regkey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)

            ' 環境変数へバックアップからの復旧処理
            If _originalTemp_Path IsNot Nothing Then regkey.SetValue("TEMP", _originalTemp_Path, RegistryValueKind.ExpandString)
            If _originalTmp_Path IsNot Nothing Then regkey.SetValue("TMP", _originalTmp_Path, RegistryValueKind.ExpandString)

        Catch ex As Exception

        Finally
            If regkey IsNot Nothing Then regkey.Close()
        End Try

        ' 変更をシステムに通知
        Dim rtn As IntPtr
        rtn = SendMessage(HWND_BROADCAST, WM_SETTINGCHANGE, SMTO_NORMAL, Regkey_Name)

    End Sub

    ''' <summary>
    ''' SendMessageTimeout のフラグ
    ''' </summary>
    ''' <remarks></remarks>
    Public Enum SendMessageTimeoutFlags As Integer
        ''' <summary>
        ''' Win32 SendMessageTimeout flag values; only SMTO_NORMAL is passed in this form.
        ''' </summary>
        SMTO_NORMAL = &H0
        SMTO_BLOCK = &H1
        SMTO_ABORTIFHUNG = &H2
        SMTO_NOTIMEOUTIFNOTHUNG = &H8
    End Enum

#End Region

End Class
