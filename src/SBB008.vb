' Maintains the application's database file DB\Zcx.mdb through one form that can wipe every table,
' copy the file to a backup location, or start an external converter. cmd01_Click reads the mode
' radio buttons and dispatches to Delete_ALLTable, data_Backup or the converter launch. The radio
' click handlers only show or hide the log box, the backup group and the progress bar so the form
' matches the chosen mode. Backups depend on earlier steps: cmd09 puts the chosen folder in lbl01,
' rbt01 prefills the file name in txt02, and data_Backup checks both and asks chkExist_BackupFile
' about overwriting before copying.
Imports NCCommonLib
Imports NC.Fx.Windows.Forms
Imports System.IO


Public Class SBB008
    Inherits AbsInputForm
    ''' <summary>
    ''' One transaction object is created with the form and reused on every wipe, so each
    ''' Delete_ALLTable call begins, then commits or rolls back, on this same instance.
    ''' </summary>
    Dim Transaction As New NC.Fx.Data.FxTransaction

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。

    End Sub

    ''' <summary>
    ''' The base OnLoad runs first, then the title and help position are set. The backup folder
    ''' group and progress bar start hidden because no mode is selected yet.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        Me.Text = "データの保存／読込"
        _helpPos = AppSettings.Instance.HelpPOS_SBB008

        grp02.Visible = False
        prg01.Visible = False
    End Sub

    ''' <summary>
    ''' Runs the operation for the selected mode: wipe (rdo01), backup (rbt01) or converter (rdo03).
    ''' With none of the three checked, it shows E0104 and does nothing.
    ''' </summary>
    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click


        If rdo01.Checked = False And rbt01.Checked = False And rdo03.Checked = False Then
            Me.MessageProvider("E0104").Show()

            Exit Sub
        End If

        If rdo01.Checked = True Then
            grp02.Visible = False
            prg01.Visible = False
            ' DoEvents lets the hidden controls repaint before the modal confirmation appears.
            Application.DoEvents()

            ' The wipe runs only if the user answers OK to the Q0015 prompt. Cancelling leaves
            ' every table untouched.
            If Me.MessageProvider("Q0015", "データの初期化を開始します。").Show() = DialogResult.OK Then

                If Delete_ALLTable() = True Then

                    Exit Sub
                End If
            End If
        End If

        ' The backup branch runs only when rbt01 is the sole selection among the three modes. The
        ' folder group and progress bar are shown first so the copy progress is visible.
        If rbt01.Checked = True And rdo03.Checked = False And rdo01.Checked = False Then
            grp02.Visible = True
            prg01.Visible = True
            Application.DoEvents()
            If data_Backup() = True Then

                Exit Sub
            End If

        End If

        ' Launches NewZcxConverter.exe, located in the application's base directory next to the
        ' running program, through NCCommon.ExecCommandLine. No database work is done on the form
        ' side in this branch.
        If rdo03.Checked = True And rdo02.Checked = False Then
            grp02.Visible = False
            prg01.Visible = False
            Application.DoEvents()
            Dim strPath As String = AppDomain.CurrentDomain.BaseDirectory
            Dim CommandLine As String = strPath & "NewZcxConverter.exe"
            NCCommon.ExecCommandLine(CommandLine, True, "", "", "")

        End If

    End Sub

    ''' <summary>
    ''' Empties every listed table inside one transaction and reports each one in txt01 as it goes.
    ''' If any delete throws, the catch logs the message, shows E9201, rolls back all the deletions
    ''' made so far and returns False. Only when every call succeeds does it commit, show I0001 and
    ''' return True.
    ''' </summary>
    Private Function Delete_ALLTable() As Boolean
        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Try
            ' Clears the log so it lists only the tables deleted in this run.
            txt01.Text = String.Empty

            ' Each call passes a table name, a column name or an empty string, and the shared
            ' transaction to SBB008Service.delete. The messages are appended in the same order as
            ' the calls, so the last line in txt01 before an error shows the last table that was
            ' processed.
            Using service As New SBB008Service()


                service.delete("CONVERT_KANRI", "", Transaction)
                ' Chr(13) & Chr(10) is CR+LF, so each table's message goes on its own line in the
                ' multi-line log.
                set_message("テーブル：CONVERT_KANRIを消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ０１", "情報番号", Transaction)
                set_message("テーブル：ＭＴ０１を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ０２", "情報番号", Transaction)
                set_message("テーブル：ＭＴ０２を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ０３", "情報番号", Transaction)
                set_message("テーブル：ＭＴ０３を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ０４", "情報番号", Transaction)
                set_message("テーブル：ＭＴ０４を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ１", "情報番号", Transaction)
                set_message("テーブル：ＭＴ１を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ２", "情報番号", Transaction)
                set_message("テーブル：ＭＴ２を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ３", "情報番号", Transaction)
                set_message("テーブル：ＭＴ３を消去しました。" & Chr(13) & Chr(10))

                service.delete("ＭＴ４", "情報番号", Transaction)
                set_message("テーブル：ＭＴ４を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔチーム名", "", Transaction)
                set_message("テーブル：Ｔチーム名を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔトーナメント", "", Transaction)
                set_message("テーブル：Ｔトーナメントを消去しました。" & Chr(13) & Chr(10))

                service.delete("Tメール設定", "", Transaction)
                set_message("テーブル：Tメール設定を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔリーグ試合", "", Transaction)
                set_message("テーブル：Ｔリーグ試合を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔリーグ順位", "", Transaction)
                set_message("テーブル：Ｔリーグ順位を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔリーグ成績", "", Transaction)
                set_message("テーブル：Ｔリーグ成績を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔリーグ成績表", "", Transaction)
                set_message("テーブル：Ｔリーグ成績表を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔリーグ得点", "", Transaction)
                set_message("テーブル：Ｔリーグ得点を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録１", "記録番号", Transaction)
                set_message("テーブル：Ｔ記録１を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録２", "記録番号", Transaction)
                set_message("テーブル：Ｔ記録２を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録３", "記録番号", Transaction)
                set_message("テーブル：Ｔ記録３を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録４", "記録番号", Transaction)
                set_message("テーブル：Ｔ記録４を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録４号長打", "", Transaction)
                set_message("テーブル：Ｔ記録４号長打を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録６号", "", Transaction)
                set_message("テーブル：Ｔ記録６号を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録今回", "記録番号", Transaction)
                set_message("テーブル：Ｔ記録今回を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ記録新", "記録番号", Transaction)
                set_message("テーブル：Ｔ記録新を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ貢献点", "", Transaction)
                set_message("テーブル：Ｔ貢献点を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ試合数", "", Transaction)
                set_message("テーブル：Ｔ試合数を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ試合得点", "", Transaction)
                set_message("テーブル：Ｔ試合得点を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ賞状", "", Transaction)
                set_message("テーブル：Ｔ賞状を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ選手後攻", "ＩＤ", Transaction)
                set_message("テーブル：Ｔ選手後攻を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ選手先攻", "ＩＤ", Transaction)
                set_message("テーブル：Ｔ選手先攻を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ速報長打", "", Transaction)
                set_message("テーブル：Ｔ速報長打を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ打守（チーム）", "", Transaction)
                set_message("テーブル：Ｔ打守（チーム）を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ打守（試合）", "記録番号", Transaction)
                set_message("テーブル：Ｔ打守（試合）を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ打順表", "", Transaction)
                set_message("テーブル：Ｔ打順表を消去しました。" & Chr(13) & Chr(10))

                service.delete("T打順表_SUB", "ID", Transaction)
                set_message("テーブル：T打順表_SUBを消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会速報", "ＩＤ", Transaction)
                set_message("テーブル：Ｔ大会速報を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名０１", "", Transaction)
                set_message("テーブル：Ｔ大会名０１を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名０２", "", Transaction)
                set_message("テーブル：Ｔ大会名０２を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名０３", "", Transaction)
                set_message("テーブル：Ｔ大会名０３を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名０４", "", Transaction)
                set_message("テーブル：Ｔ大会名０４を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名１", "", Transaction)
                set_message("テーブル：Ｔ大会名１を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名２", "", Transaction)
                set_message("テーブル：Ｔ大会名２を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名３", "", Transaction)
                set_message("テーブル：Ｔ大会名３を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ大会名４", "", Transaction)
                set_message("テーブル：Ｔ大会名４を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ抽出試合", "", Transaction)
                set_message("テーブル：Ｔ抽出試合を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ投手（チーム）", "", Transaction)
                set_message("テーブル：Ｔ投手（チーム）を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ投手（試合）", "", Transaction)
                set_message("テーブル：Ｔ投手（試合）を消去しました。" & Chr(13) & Chr(10))

                service.delete("Ｔ表彰ベスト９", "ＩＤ", Transaction)
                set_message("テーブル：Ｔ表彰ベスト９を消去しました。" & Chr(13) & Chr(10))

                service.delete("チーム", "ＩＤ", Transaction)
                set_message("テーブル：チームを消去しました。" & Chr(13) & Chr(10))

                service.delete("会場", "会場番号", Transaction)
                set_message("テーブル：会場を消去しました。" & Chr(13) & Chr(10))

                service.delete("試合情報", "", Transaction)
                set_message("テーブル：試合情報を消去しました。" & Chr(13) & Chr(10))

                service.delete("審判記録員", "審判・記録員番号", Transaction)
                set_message("テーブル：審判記録員を消去しました。" & Chr(13) & Chr(10))

                service.delete("選手", "ＩＤ", Transaction)
                set_message("テーブル：選手を消去しました。" & Chr(13) & Chr(10))

                service.delete("選手成績", "記録番号", Transaction)
                set_message("テーブル：選手成績を消去しました。" & Chr(13) & Chr(10))

                service.delete("大会名", "ＩＤ", Transaction)
                set_message("テーブル：大会名を消去しました。" & Chr(13) & Chr(10))

                service.delete("T打順表_SUB", "ID", Transaction)
                set_message("テーブル：T打順表_SUBを消去しました。" & Chr(13) & Chr(10))

                service.delete("速報", "", Transaction)
                set_message("テーブル：速報を消去しました。" & Chr(13) & Chr(10))

                service.delete("通算成績", "", Transaction)
                set_message("テーブル：通算成績を消去しました。" & Chr(13) & Chr(10))

                service.delete("通算成績履歴", "", Transaction)
                set_message("テーブル：通算成績履歴消去しました。" & Chr(13) & Chr(10))

                service.delete("リアルタイム結果", "", Transaction)
                set_message("テーブル：リアルタイム結果を消去しました。" & Chr(13) & Chr(10))

                service.delete("リアルタイム打者", "", Transaction)
                set_message("テーブル：リアルタイム打者を消去しました。" & Chr(13) & Chr(10))

                service.delete("リアルタイム投手", "", Transaction)
                set_message("テーブル：リアルタイム投手を消去しました。" & Chr(13) & Chr(10))
            End Using
        Catch ex As Exception
            ' The exception text is written to the log as well as the dialog, so it stays visible
            ' under the list of tables already processed before the rollback.
            set_message(ex.Message & Chr(13) & Chr(10))

            Me.MessageProvider("E9201", "データの初期化", ex.Message).Show()
            If Transaction IsNot Nothing Then
                Transaction.Rollback()
            End If
            Return False

        End Try
        ' This is reached only when no delete threw, because the catch returns early.
        Transaction.Commit()

        Me.MessageProvider("I0001").Show()

        Return True
    End Function


    ''' <summary>
    ''' Adds text to the end of txt01 instead of replacing it, so the per-table messages build up
    ''' into a running log.
    ''' </summary>
    Private Sub set_message(ByVal str As String)

        txt01.AppendText(str)

    End Sub


    ''' <summary>
    ''' Lets the user choose the backup folder and shows it in lbl01, which data_Backup later uses
    ''' as the target directory. If the dialog returns an empty path, lbl01 is cleared, which later
    ''' makes the backup stop with E9032.
    ''' </summary>
    Private Sub cmd09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd09.Click
        With fbd01
            .Description = "保存先のフォルダを選択してください。"
            .ShowNewFolderButton = True
            .ShowDialog()

            If .SelectedPath <> "" Then
                lbl01.Text = .SelectedPath
                txt02.Focus()
            Else
                lbl01.Text = String.Empty
                Exit Sub
            End If
        End With
    End Sub
    ''' <summary>
    ''' Copies DB\Zcx.mdb from the application directory to lbl01\txt02.mdb after checking the name
    ''' and the folder. Example: with lbl01 = "C:\Work" and txt02 = "Spring", the target is
    ''' "C:\Work\Spring.mdb". cmd01 stays disabled while the copy runs, and every exit path after
    ''' that point turns it back on. The Boolean result is left at its default because Exit Function
    ''' never sets it.
    ''' </summary>
    Private Function data_Backup() As Boolean
        Dim copycontinue As String = String.Empty

        ' An empty file name stops the backup with E9018, and a name that NCCommon.ValidFileName
        ' rejects stops it with E9043. The E9043 message lists the forbidden characters. Both
        ' checks return the focus to txt02.
        If String.IsNullOrEmpty(txt02.Text) = True Then
            Me.MessageProvider("E9018").Show()
            txt02.Focus()
            Exit Function
        ElseIf NCCommon.ValidFileName(txt02.Text) = False Then
            Me.MessageProvider("E9043", "\/:,;*?""<>|").Show()

            txt02.Focus()
            Exit Function
        Else
            ' The folder check reads the dialog's SelectedPath, but the copy target is built from
            ' lbl01.Text. cmd09 keeps the two equal.
            If fbd01.SelectedPath <> String.Empty Then
                cmd01.Enabled = False

                ' chkExist_BackupFile gives three outcomes. Flag True with "COPY" means the file
                ' exists and overwrite was confirmed. Flag False with "" means overwrite was
                ' declined. Flag False with "COPY" means no file exists yet. The first and last
                ' cases both copy, and the middle one shows I1002 and stops.
                Dim flg As Boolean = chkExist_BackupFile(copycontinue)
                If flg = True And copycontinue = "COPY" Then
                    prg01.Value = 0
                    prg01.Update()

                    Try
                        Timer1.Enabled = True
                        ' The overwrite argument is True because any existing target has already
                        ' been confirmed in chkExist_BackupFile. File.Copy blocks until it
                        ' finishes, so the bar jumps from 0 to 100.
                        System.IO.File.Copy(IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.mdb"), IO.Path.Combine(Me.lbl01.Text, Me.txt02.Text & ".mdb"), True)
                        Timer1.Stop()
                        Timer1.Enabled = False

                        prg01.Value = 100
                        prg01.Update()

                    Catch ex As Exception

                        ' Shows E1001 with the source path and the exception text, then returns
                        ' without the success message. The bar is not reset here.
                        Me.MessageProvider("E1001", IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.mdb"), ex.Message).Show()

                        cmd01.Enabled = True
                        Exit Function
                    End Try

                ElseIf flg = False And copycontinue = "" Then
                    Me.MessageProvider("I1002").Show()
                    cmd01.Enabled = True
                    Exit Function
                Else
                    prg01.Value = 0
                    prg01.Update()

                    Try
                        Timer1.Enabled = True

                        ' This is the same copy as above, used when no file with the target name
                        ' exists yet.
                        System.IO.File.Copy(IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.mdb"), IO.Path.Combine(Me.lbl01.Text, Me.txt02.Text & ".mdb"), True)
                        Timer1.Stop()

                        Timer1.Enabled = False

                        prg01.Value = 100
                        prg01.Update()


                    Catch ex As Exception


                        Me.MessageProvider("E1001", IO.Path.Combine(System.AppDomain.CurrentDomain.BaseDirectory, "DB", "Zcx.mdb"), ex.Message).Show()

                        cmd01.Enabled = True
                        Exit Function
                    End Try
                End If
            Else
                prg01.Value = 0
                prg01.Update()

                Me.MessageProvider("E9032").Show()

                cmd09.Focus()

                cmd01.Enabled = True
                Exit Function
            End If


            ' This is reached only after a successful copy. The bar is reset to 0 for the next
            ' run.
            Me.MessageProvider("I0001").Show()

            prg01.Value = 0
            prg01.Update()

            cmd01.Enabled = True
        End If


    End Function

    ''' <summary>
    ''' Reports through the ByRef copycontinue whether the copy should go ahead, and returns True
    ''' only when a file with the target name already exists and the user answered OK to Q1003. A
    ''' missing file returns False with "COPY". A refused overwrite returns False with an empty
    ''' string. data_Backup tells these cases apart by checking both values.
    ''' </summary>
    Private Function chkExist_BackupFile(ByRef copycontinue As String) As Boolean

        If File.Exists(IO.Path.Combine(Me.lbl01.Text, Me.txt02.Text & ".mdb")) Then

            If Me.MessageProvider("Q1003", IO.Path.Combine(Me.lbl01.Text, Me.txt02.Text & ".mdb")).Show = Windows.Forms.DialogResult.OK Then
                copycontinue = "COPY"
                Return True
            Else
                copycontinue = ""
                Return False
            End If

        Else
            copycontinue = "COPY"
            Return False
        End If

    End Function

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' Delegates closing to the inherited ToolStripMenuItem_Click handler, passing the form's
        ' type as the sender.
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub SBB008_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Sends the key event to NCCommon.functionKey_ButtonClick. btnClose is the only button
        ' given, in the last optional slot.
        NCCommon.functionKey_ButtonClick(e, , , , , , , , , , , , btnClose)
    End Sub

    ''' <summary>
    ''' Wipe mode shows txt01 as a read-only log and clears it, then hides the backup controls.
    ''' </summary>
    Private Sub rdo01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo01.Click
        txt01.Visible = True
        txt01.ReadOnly = True
        txt01.BackColor = txt01.BackColor
        txt01.Text = String.Empty
        grp02.Visible = False
        prg01.Visible = False
    End Sub

    ''' <summary>
    ''' Hides and clears the log box. The other controls are left as they are.
    ''' </summary>
    Private Sub rdo02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo02.Click
        txt01.Visible = False
        txt01.Text = String.Empty

    End Sub

    ''' <summary>
    ''' Converter mode needs no log or backup controls, so all of them are hidden.
    ''' </summary>
    Private Sub rdo03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdo03.Click
        txt01.Visible = False
        txt01.Text = String.Empty
        grp02.Visible = False
        prg01.Visible = False
    End Sub

    ''' <summary>
    ''' Fills txt02 with the 大会名 column from the first row that SBR001Service.GetTaikaimeiData
    ''' returns, as a default backup file name. If no rows come back, txt02 keeps its current text.
    ''' The backup controls are then shown and focus moves to the folder button, because a folder
    ''' must be chosen before data_Backup will copy.
    ''' </summary>
    Private Sub rbt01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt01.Click
        Dim dt As DataTable

        Using service As New SBR001Service()

            dt = service.GetTaikaimeiData()
        End Using


        If dt.Rows.Count > 0 Then
            txt02.Text = dt.Rows(0)("大会名").ToString
        End If

        grp02.Visible = True
        prg01.Visible = True
        txt01.Visible = False
        txt01.Text = String.Empty
        cmd09.Focus()
        Application.DoEvents()
    End Sub

  
End Class
