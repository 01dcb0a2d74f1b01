' Main menu form that opens each feature as a modal dialog and arranges its buttons and panels
' from a tree of menu groups. OnLoad appends the assembly version to the title and, in mode "1",
' enables buttons from application settings. When the user picks a tree node, BTN_Visible_TRUE
' paints a gradient background and shows that group's buttons. Checking nodes runs GetAllNodes,
' which sets panel visibility as it flattens the tree. SetTemporary_Folder and
' RestoreTemporary_Folder must run as a pair: the first saves the user's TEMP and TMP registry
' values in two fields and redirects them, and the second writes the saved values back.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.Runtime.InteropServices
Imports Microsoft.Win32

Public Class ScoreMenu_bk_checkバージョン

    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' The String lParam is passed to the native call as a pointer to a string. The uTimeout
    ''' argument, in milliseconds, limits how long the call waits for each window to answer.
    ''' </summary>
    <DllImport("User32.dll")> _
    Private Shared Function SendMessageTimeout(ByVal hWnd As IntPtr,
                                               ByVal msg As Integer,
                                               ByVal wParam As Integer,
                                               ByVal lParam As String,
                                               ByVal fuFlags As Integer,
                                               ByVal uTimeout As Integer,
                                               ByRef lpdwResult As IntPtr) As Integer
    End Function

    Public Const SMTO_NORMAL As Integer = &H0
    ''' <summary>
    ''' Handle value that makes a sent message go to every top-level window. It is used with
    ''' WM_SETTINGCHANGE so running programs are told the environment changed.
    ''' </summary>
    Dim HWND_BROADCAST As IntPtr = New IntPtr(&HFFFF)
    Dim WM_SETTINGCHANGE As Int32 = &H1A
    ''' <summary>
    ''' Receives the lpdwResult output of the SendMessageTimeout call in SetTemporary_Folder.
    ''' </summary>
    Public dwReturnValue As Integer

    ''' <summary>
    ''' Raw, unexpanded registry strings captured by SetTemporary_Folder and written back by
    ''' RestoreTemporary_Folder. Nothing means no value was captured, and the restore then leaves
    ''' that variable alone.
    ''' </summary>
    Private _originalTemp_Path As String
    Private _originalTmp_Path As String

    ''' <summary>
    ''' Serves twice: as the HKEY_CURRENT_USER subkey that holds the per-user environment variables,
    ''' and as the lParam text of the WM_SETTINGCHANGE broadcast, which names the section that
    ''' changed.
    ''' </summary>
    Private Const Regkey_Name As String = "Environment"

    ''' <summary>
    ''' Only SMTO_NORMAL is used in this class. It is converted to Integer because the native
    ''' declaration takes a plain Integer.
    ''' </summary>
    Public Enum SendMessageTimeoutFlags As Integer
        SMTO_ABORTIFHUNG = &H2
        SMTO_BLOCK = &H1
        SMTO_NORMAL = &H0
        SMTO_NOTIMEOUTIFNOTHUNG = &H8
    End Enum

    ''' <summary>
    ''' Two SendMessage overloads exist. A String argument, such as Regkey_Name, resolves to this
    ''' Declare form, which marshals the text as a VB by-reference string. The DllImport form below
    ''' takes an Int32 lParam.
    ''' </summary>
    Public Declare Auto Function SendMessage Lib "user32.dll" (ByVal hwnd As IntPtr, _
                                ByVal wMsg As Int32, _
                                ByVal wParam As Int32, _
                                <MarshalAs(UnmanagedType.VBByRefStr)> ByRef lParam As String) As IntPtr
    <DllImportAttribute("User32.dll")> _
    Private Shared Function SendMessage( _
        ByVal hwnd As IntPtr, _
        ByVal msg As Int32, _
        ByVal wParam As Int32, _
        ByVal lParam As Int32 _
        ) As Int64
    End Function

    ''' <summary>
    ''' Plain accessors over the saved paths with no checks. A value set here changes what
    ''' RestoreTemporary_Folder writes back.
    ''' </summary>
    Public Property originalTemp_Path As String
        Get
            Return _originalTemp_Path
        End Get
        Set(value As String)
            _originalTemp_Path = value
        End Set
    End Property

    Public Property originalTmp_Path As String
        Get
            Return _originalTmp_Path
        End Get
        Set(value As String)
            _originalTmp_Path = value
        End Set
    End Property

    Protected Overrides Sub OnLoad(e As EventArgs)
        ' The base load runs first, so the base form is set up before help position, texts and
        ' title are changed here.
        MyBase.OnLoad(e)
        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_ScoreMenu

        Me.tsb01.Text = Me.MessageProvider("I0000").Text

        Dim AsmVerInfo As Reflection.Assembly = Reflection.Assembly.GetExecutingAssembly()
        Dim AsmVer As Version = AsmVerInfo.GetName().Version
        '表題に付加する形でバージョン情報を表示する
        Me.Text = Me.Text & " Ver " & AsmVer.ToString()


        ' For any mode other than "1", the Enabled states set in the designer stay unchanged.
        If txtMode.Text = "1" Then
            ' Each setting is turned into text and then parsed. Boolean.Parse accepts only "True"
            ' or "False" (case-insensitive), so any other value throws FormatException and stops
            ' OnLoad partway through.
            Me.btn01.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Taikaimei_Enabled.ToString())

            Me.btn02.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Kaijyo_Enabled.ToString())

            Me.btn03.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_SinpanKirokuin_Enabled.ToString())

            Me.btn04.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Team_PlayerEnabled.ToString())

            Me.btn05.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Jyokyo_Enabled.ToString())

            Me.btn06.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Todoufuken_Enabled.ToString())

            Me.btn14.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_nkaisen_nshiai_Enabled.ToString())

            Me.btn07.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Kiroku_Enabled.ToString())

            Me.btn09.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_Print_Enabled.ToString())

            Me.btn08.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_NewRecord_Enabled.ToString())

            Me.btn10.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_DataBackup_Enabled.ToString())

            Me.btn11.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_DataInitialize_Enabled.ToString())

            Me.btn12.Enabled = Boolean.Parse(NCCommonLib.AppSettings.Instance.MyTeam_Button_TotalRecord_Enabled.ToString())
        End If

    End Sub

    ''' <summary>
    ''' Each menu handler follows the same pattern: ShowDialog blocks until the dialog closes, the
    ''' dialog is owned by this form, and Using disposes it afterwards, so every click builds a
    ''' fresh dialog instance.
    ''' </summary>
    Private Sub btn20_Click(sender As Object, e As EventArgs)
        Using mnu As New SBE0201
            mnu.ShowDialog(Me)
        End Using

    End Sub
    Private Sub btn01_Click(sender As Object, e As EventArgs) Handles btn01.Click
        Using mnu As New SBE001
            mnu.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn02_Click(sender As Object, e As EventArgs) Handles btn02.Click
        Using mnu As New SBE002
            mnu.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn03_Click(sender As Object, e As EventArgs) Handles btn03.Click
        Using mnu As New SBE003
            mnu.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn04_Click(sender As Object, e As EventArgs) Handles btn04.Click
        Using mnu As New SBE004
            mnu.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn05_Click(sender As Object, e As EventArgs) Handles btn05.Click

        Using mnu As New SBV001
            mnu.ShowDialog(Me)
        End Using


    End Sub

    Private Sub btn06_Click(sender As Object, e As EventArgs) Handles btn06.Click
        Using mnu As New SBE008
            mnu.ShowDialog(Me)
        End Using
    End Sub
    Private Sub btn14_Click(sender As Object, e As EventArgs) Handles btn14.Click
        Using mnu As New SBE009
            mnu.ShowDialog(Me)
        End Using
    End Sub
    Private Sub btn07_Click(sender As Object, e As EventArgs) Handles btn07.Click
        Using mnu As New SBE006
            mnu.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn08_Click(sender As Object, e As EventArgs) Handles btn08.Click

        Using mnu As New SBR016
            mnu.ShowDialog(Me)
        End Using

    End Sub
    Private Sub btn09_Click(sender As Object, e As EventArgs) Handles btn09.Click
        Using mnu As New SBR001
            mnu.ShowDialog(Me)
        End Using
    End Sub

    Private Sub btn10_Click(sender As Object, e As EventArgs) Handles btn10.Click
        Using mnu As New SBB007
            mnu.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn11_Click(sender As Object, e As EventArgs) Handles btn11.Click
        Using mnu As New SBB008
            mnu.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btn15_Click(sender As Object, e As EventArgs) Handles btn15.Click
        ' BaseDirectory normally ends with a path separator, so the executable name can be
        ' appended directly. The meaning of the True flag and the three empty arguments depends on
        ' ExecCommandLine.
        Dim sCurrentDir As String = System.AppDomain.CurrentDomain.BaseDirectory
        NCCommonLib.NCCommon.ExecCommandLine(sCurrentDir & "ZcxConverter.exe", True, "", "", "")
    End Sub

    Private Sub btn12_Click(sender As Object, e As EventArgs) Handles btn12.Click

        Using mnu As New SBB009
            mnu.ShowDialog(Me)
        End Using

    End Sub

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' If the user cancels the confirmation message Q0008, the form stays open and no files are
    ''' touched.
    ''' </summary>
    Private Sub ScoreMenu_FormClosing(sender As Object, e As FormClosingEventArgs)

        If Me.MessageProvider("Q0008").Show = Windows.Forms.DialogResult.Cancel Then
            e.Cancel = True
            Exit Sub
        End If

        ' GetTempPath ends with a backslash, so the wildcard patterns can be appended directly. It
        ' reflects this process's environment, not later registry changes.
        Dim sTemp As String = System.IO.Path.GetTempPath

        'TempのTEMP*rpt を消す
        Try
            If Dir(sTemp & "temp_*.rpt") <> "" Then
                Kill(sTemp & "temp_*.rpt")
            End If
        Catch ex As Exception
        End Try

        'TempのExcel ~~cpe{*.tmp を消す
        Try
            If Dir(sTemp & "~cpe{*.tmp") <> "" Then
                Kill(sTemp & "~cpe{*.tmp")
            End If
        Catch ex As Exception
        End Try


    End Sub

    Private Sub ScoreMenu_KeyDown(sender As Object, e As KeyEventArgs)
        ' Only the last button slot is filled, with btnClose. The other slots are Nothing, so only
        ' the key tied to that last position triggers a click.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Me.btnClose)
    End Sub
    ''' <summary>
    ''' Runs on the worker thread. It builds an SBR004Report and disposes it without using it, so
    ''' the only effect is the work the report's constructor and Dispose do.
    ''' </summary>
    Private Sub bgWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bgWorker.DoWork
        Dim report As CrystalDecisions.CrystalReports.Engine.ReportClass
        report = New SBR004Report
        report.Dispose()

    End Sub
    ''' <summary>
    ''' Points both TEMP and TMP at a TEMP folder on the system drive. For example, SystemDrive "C:"
    ''' gives "C:\TEMP". The folder is created if missing.
    ''' </summary>
    Private Sub SetTemporary_Folder()

        Dim returnValue As IntPtr
        Dim strSystemDrive As String = Environment.GetEnvironmentVariable("SystemDrive")
        Dim strTempDirName As String = "TEMP"
        Dim path As String = strSystemDrive & "\" & strTempDirName
        Dim regkey As RegistryKey = Nothing

        Try
            regkey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)
            ' DoNotExpandEnvironmentNames keeps tokens such as %USERPROFILE% in the saved text, so
            ' the restore can write back the exact original. If TEMP is absent, ToString on
            ' Nothing throws. The empty Catch then skips both saving and overwriting for this
            ' variable.
            Me._originalTemp_Path = regkey.GetValue("TEMP", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames).ToString
            If System.IO.Directory.Exists(path) Then
            Else
                System.IO.Directory.CreateDirectory(path)
            End If
            ' SetValue with a String stores a plain string value, not an expandable one, which
            ' suits the literal path built here.
            regkey.SetValue("TEMP", path)

            ' Setting regkey to Nothing after a successful close keeps the Finally block from
            ' closing the key again. The Finally block only closes a key left open by an
            ' exception.
            regkey.Close()
            regkey = Nothing
        Catch e As Exception
        Finally
            If regkey IsNot Nothing Then regkey.Close()
        End Try

        ' Repeats the TEMP steps for TMP, in an independent Try, so a failure on TEMP still lets
        ' TMP be saved and redirected.
        Try
            regkey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)
            Me._originalTmp_Path = regkey.GetValue("TMP", Nothing, RegistryValueOptions.DoNotExpandEnvironmentNames).ToString

            If System.IO.Directory.Exists(path) Then
            Else
                System.IO.Directory.CreateDirectory(path)
            End If
            regkey.SetValue("TMP", path)
            regkey.Close()
            regkey = Nothing
        Catch e As Exception
        Finally
            If regkey IsNot Nothing Then regkey.Close()
        End Try

        ' The registry change alone does not alter running processes, including this one. The
        ' broadcast asks open programs to reload their environment. The second call sends the same
        ' notice again, with a 2000 ms limit per window.
        returnValue = SendMessage(HWND_BROADCAST, WM_SETTINGCHANGE, 0, Regkey_Name)

        SendMessageTimeout( _
            HWND_BROADCAST, _
            WM_SETTINGCHANGE, _
            0, _
            Regkey_Name, _
            CInt(SendMessageTimeoutFlags.SMTO_NORMAL), _
            2000, _
            dwReturnValue)

    End Sub

    ''' <summary>
    ''' Writes back the values saved by SetTemporary_Folder, so it must run after it. A variable
    ''' whose saved path is Nothing is left as it is.
    ''' </summary>
    Private Sub RestoreTemporary_Folder()

        Dim returnValue As IntPtr
        Dim regkey As RegistryKey = Nothing

        Try
            regkey = Registry.CurrentUser.OpenSubKey(Regkey_Name, True)
            ' ExpandString restores the %...% tokens as expandable values, matching the unexpanded
            ' text captured earlier.
            If Me._originalTemp_Path IsNot Nothing Then regkey.SetValue("TEMP", Me._originalTemp_Path, RegistryValueKind.ExpandString)
            If Me._originalTmp_Path IsNot Nothing Then regkey.SetValue("TMP", Me._originalTmp_Path, RegistryValueKind.ExpandString)

            regkey.Close()
            regkey = Nothing
        Catch e As Exception
        Finally
            If regkey IsNot Nothing Then regkey.Close()
        End Try

        ' Only the plain SendMessage broadcast is sent here. Unlike SetTemporary_Folder, there is
        ' no second broadcast with a time limit.
        returnValue = SendMessage(HWND_BROADCAST, WM_SETTINGCHANGE, 0, Regkey_Name)
    End Sub
    Private Sub BTN_Visible_FALSE()
        f1.Visible = False
        f2.Visible = False
        f3.Visible = False
        f4.Visible = False
        f6.Visible = False
        f7.Visible = False
    End Sub
    ''' <summary>
    ''' Compares the selected node's Name with each group name, then paints that group's gradient
    ''' and shows its buttons. It only turns buttons on; nothing here hides them. A SelectedNode of
    ''' Nothing throws NullReferenceException.
    ''' </summary>
    Private Sub BTN_Visible_TRUE()
        If Me.TreeView1.SelectedNode.Name = "windmill" Then
            COLOR_CREATE("Blue")
            btn101.Visible = True
            btn102.Visible = True
            btn103.Visible = True
            btn104.Visible = True
        End If
        If Me.TreeView1.SelectedNode.Name = "大会準備" Then
            COLOR_CREATE("Yellow")
            btn01.Visible = True
            btn02.Visible = True
            btn03.Visible = True
            btn04.Visible = True

            btn06.Visible = True
            btn14.Visible = True
            ' btn105 appears for every group except "windmill".
            btn105.Visible = True

        End If
        If Me.TreeView1.SelectedNode.Name = "試合成績" Then
            COLOR_CREATE("LightBlue")
            btn07.Visible = True
            btn105.Visible = True
        End If
        If Me.TreeView1.SelectedNode.Name = "報告書作成" Then
            COLOR_CREATE("Green")
            btn09.Visible = True
            btn08.Visible = True
            btn105.Visible = True

        End If

        If Me.TreeView1.SelectedNode.Name = "データ操作" Then
            COLOR_CREATE("LightGray")
            btn11.Visible = True
            btn12.Visible = True
            btn10.Visible = True
            btn15.Visible = True
            btn105.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' BTN_Visible_FALSE hides all the f panels first. GetAllNodes then turns on the right ones as
    ''' a side effect of walking the tree.
    ''' </summary>
    Private Sub TreeView1_AfterCheck(sender As Object, e As TreeViewEventArgs) Handles TreeView1.AfterCheck
        Me.BTN_Visible_FALSE()


        Dim allNodes As List(Of TreeNode) = Me.GetAllNodes(Me.TreeView1.Nodes)


    End Sub
    ''' <summary>
    ''' Flattens the tree depth-first, each parent before its children. Then, over the flat list, it
    ''' sets the f panels from the checked nodes. Each loop stops at the first checked node with its
    ''' name.
    ''' </summary>
    Private Function GetAllNodes(Nodes As TreeNodeCollection) As List(Of TreeNode)
        Dim allNodes As List(Of TreeNode) = New List(Of TreeNode)
        Dim node As TreeNode
        ' Each recursive call also runs the visibility loops on its subtree. The outermost call
        ' runs last, over a superset of the same nodes, so its settings are the ones that remain.
        For Each node In Nodes
            allNodes.Add(node)
            If node.GetNodeCount(False) > 0 Then
                allNodes.AddRange(GetAllNodes(node.Nodes))
            End If
        Next

        ' b remains True only if none of the four group nodes is checked. It decides between f6
        ' and f7 at the end.
        Dim b As Boolean = True

        For count = 0 To allNodes.Count - 1
            If allNodes(count).Checked = True Then
                If allNodes(count).Name = "windmill" Then
                    ' This setting is always replaced by the final b check, so f6 ends up visible
                    ' exactly when no group node is checked, whether or not "windmill" is checked.
                    Me.f6.Visible = True
                    Exit For
                End If
            End If
        Next
        For count = 0 To allNodes.Count - 1
            If allNodes(count).Checked = True Then
                If allNodes(count).Name = "大会準備" Then
                    Me.f1.Visible = True
                    ' Later loops override earlier ones. For example, with "大会準備" and "試合成績" both
                    ' checked, the result is f1 and f2 visible, f3 and f4 hidden, and f7 shown
                    ' instead of f6.
                    Me.f4.Visible = True
                    b = False
                    Me.f2.Visible = False
                    Me.f3.Visible = False
                    Me.f4.Visible = False

                    Exit For
                End If
            End If
        Next
        For count = 0 To allNodes.Count - 1
            If allNodes(count).Checked = True Then
                If allNodes(count).Name = "試合成績" Then
                    Me.f2.Visible = True
                    b = False
                    Me.f3.Visible = False
                    Me.f4.Visible = False
                    Exit For
                End If
            End If
        Next

        For count = 0 To allNodes.Count - 1
            If allNodes(count).Checked = True Then
                If allNodes(count).Name = "報告書作成" Then
                    Me.f3.Visible = True

                    b = False
                    Me.f4.Visible = False
                    Exit For
                End If
            End If
        Next
        For count = 0 To allNodes.Count - 1
            If allNodes(count).Checked = True Then
                If allNodes(count).Name = "データ操作" Then
                    Me.f4.Visible = True
                    b = False
                    Exit For
                End If
            End If
        Next
        If b = True Then
            Me.f6.Visible = True
            Me.f7.Visible = False
        Else
            Me.f6.Visible = False
            Me.f7.Visible = True
        End If

        Return allNodes
    End Function
    Private Sub COLOR_CREATE(ByVal iSTRCOLOR As String)
        'カラー設定
        Dim newImage As New Bitmap(Me.PictureBox1.Width, Me.PictureBox1.Height)
        Dim myGraphics As Graphics = Graphics.FromImage(newImage)

        ' Each recognised name fills the bitmap with a diagonal gradient from Aqua to that colour.
        ' Any other name leaves the new bitmap unpainted.
        If iSTRCOLOR = "Blue" Then
            Dim myBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
             myGraphics.VisibleClipBounds, _
             Color.Aqua, _
             Color.Blue, _
             System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)

            myGraphics.FillRectangle(myBrush, myGraphics.VisibleClipBounds)

            ' 描画に使用するリソースを解放する。  
            myBrush.Dispose()
            myGraphics.Dispose()
        ElseIf iSTRCOLOR = "Yellow" Then
            Dim myBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
              myGraphics.VisibleClipBounds, _
              Color.Aqua, _
              Color.Yellow, _
              System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)

            myGraphics.FillRectangle(myBrush, myGraphics.VisibleClipBounds)

            ' 描画に使用するリソースを解放する。  
            myBrush.Dispose()
            myGraphics.Dispose()
        ElseIf iSTRCOLOR = "LightBlue" Then
            Dim myBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
              myGraphics.VisibleClipBounds, _
              Color.Aqua, _
              Color.LightBlue, _
              System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)

            myGraphics.FillRectangle(myBrush, myGraphics.VisibleClipBounds)

            ' 描画に使用するリソースを解放する。  
            myBrush.Dispose()
            myGraphics.Dispose()
        ElseIf iSTRCOLOR = "Green" Then
            Dim myBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
              myGraphics.VisibleClipBounds, _
              Color.Aqua, _
              Color.Green, _
              System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)

            myGraphics.FillRectangle(myBrush, myGraphics.VisibleClipBounds)

            ' 描画に使用するリソースを解放する。  
            myBrush.Dispose()
            myGraphics.Dispose()
        ElseIf iSTRCOLOR = "LightGray" Then
            Dim myBrush As New System.Drawing.Drawing2D.LinearGradientBrush( _
              myGraphics.VisibleClipBounds, _
              Color.Aqua, _
              Color.LightGray, _
              System.Drawing.Drawing2D.LinearGradientMode.ForwardDiagonal)

            myGraphics.FillRectangle(myBrush, myGraphics.VisibleClipBounds)

            ' 描画に使用するリソースを解放する。  
            myBrush.Dispose()
            myGraphics.Dispose()
        End If


        ' The old image is disposed only after the panel points at the new one, so the panel never
        ' draws a disposed image. Repeated calls do not keep old bitmaps alive.
        Dim oldImage As Image = Me.SplitContainer1.Panel2.BackgroundImage
        Me.SplitContainer1.Panel2.BackgroundImage = newImage
        If oldImage IsNot Nothing Then oldImage.Dispose()
        ' ResizeRedraw repaints the whole form on every resize. Opaque skips the background erase
        ' before painting.
        Me.SetStyle(ControlStyles.ResizeRedraw, True)
        Me.SetStyle(ControlStyles.Opaque, True)


    End Sub
    ''' <summary>
    ''' Base OnResize is called, so layout runs and the Resize event is raised.
    ''' </summary>
    Protected Overrides Sub OnResize(ByVal e As EventArgs)
        MyBase.OnResize(e)
    End Sub


    ''' <summary>
    ''' The first Invalidate marks the old layout for repaint. PerformLayout then moves the controls
    ''' at once, and the second Invalidate repaints the areas they moved into.
    ''' </summary>
    Private Sub Form1_ResizeEnd(sender As Object, e As EventArgs)
        Me.Invalidate()
        Me.PerformLayout()      'これ必須
        Me.Invalidate()         'これ必須
    End Sub

End Class
