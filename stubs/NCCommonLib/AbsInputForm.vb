' Stand-in for NCCommonLib.AbsInputForm: the base form of every entry screen. It holds the hidden
' text boxes that carry the run's settings (mode, own team, game style), the tool strip button
' tsb01, the screen's help page (_helpPos, shown on F1) and the shared helpers the screens call
' without qualification. The bodies, BodyMoved and the messages come from FxForm.

Namespace NCCommonLib

    Public Class AbsInputForm
        Inherits NC.Fx.Windows.Forms.FxForm

        ' Hidden boxes the designers size; filled from the settings when the form loads.
        Protected WithEvents txtMode As TextBox
        Protected WithEvents txtMyteam As TextBox
        Protected WithEvents txtMyteamNM As TextBox
        Protected WithEvents txtGameStyle As TextBox
        Protected WithEvents txtPitcherCatcherMaxCount As TextBox
        Protected WithEvents txtLongHitMaxCount As TextBox

        ' Tool strip button whose caption the menu screens set (message I0000, "閉じる(F12)"); its
        ' tool strip is not placed on the form, as the designers lay out the whole client area.
        Protected tsb01 As ToolStripButton
        Private ReadOnly tsp01 As ToolStrip

        ''' <summary>The screen's help page: a file in the Help folder beside the program.</summary>
        Protected _helpPos As String

        Public Sub New()
            MyBase.New()
            Me.SuspendLayout()
            txtMode = NewHiddenBox("txtMode")
            txtMyteam = NewHiddenBox("txtMyteam")
            txtMyteamNM = NewHiddenBox("txtMyteamNM")
            txtGameStyle = NewHiddenBox("txtGameStyle")
            txtPitcherCatcherMaxCount = NewHiddenBox("txtPitcherCatcherMaxCount")
            txtLongHitMaxCount = NewHiddenBox("txtLongHitMaxCount")
            tsb01 = New ToolStripButton With {.Name = "tsb01"}
            tsp01 = New ToolStrip With {.Name = "tsp01"}
            tsp01.Items.Add(tsb01)
            Me.KeyPreview = True
            Me.ResumeLayout(False)
        End Sub

        Private Function NewHiddenBox(ByVal name As String) As TextBox
            Dim box As New TextBox With {.Name = name, .Visible = False, .TabStop = False}
            Me.Controls.Add(box)
            Return box
        End Function

        Protected Overrides Sub OnLoad(ByVal e As EventArgs)
            With AppSettings.Instance
                txtMode.Text = .ProcessMode
                txtMyteam.Text = .MyTeam
                txtMyteamNM.Text = .MyTeamNM
                txtGameStyle.Text = .GameStyle
            End With
            MyBase.OnLoad(e)
        End Sub

        ''' <summary>F1 (when no function-key button took it) opens the screen's help page.</summary>
        Protected Overrides Sub OnKeyDown(ByVal e As KeyEventArgs)
            MyBase.OnKeyDown(e)
            If Not e.Handled AndAlso e.KeyCode = Keys.F1 AndAlso e.Modifiers = Keys.None Then
                ShowHelpPage()
            End If
        End Sub

        Private Sub ShowHelpPage()
            If String.IsNullOrEmpty(_helpPos) Then
                Exit Sub
            End If
            Dim page As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Help", _helpPos)
            If File.Exists(page) Then
                Process.Start(page)
            End If
        End Sub

        ' The shared helpers the screens call without qualification.

        ''' <summary>Closes the open screens of the given form type (see NCCommon).</summary>
        Protected Sub ToolStripMenuItem_Click(ByVal formType As Type, ByVal e As EventArgs)
            NCCommon.ToolStripMenuItem_Click(formType, e)
        End Sub

        ''' <summary>F1..F12 click the button in that position (see NCCommon).</summary>
        Protected Shared Sub functionKey_ButtonClick(ByVal e As KeyEventArgs,
                                                  Optional ByVal b1 As Button = Nothing, Optional ByVal b2 As Button = Nothing,
                                                  Optional ByVal b3 As Button = Nothing, Optional ByVal b4 As Button = Nothing,
                                                  Optional ByVal b5 As Button = Nothing, Optional ByVal b6 As Button = Nothing,
                                                  Optional ByVal b7 As Button = Nothing, Optional ByVal b8 As Button = Nothing,
                                                  Optional ByVal b9 As Button = Nothing, Optional ByVal b10 As Button = Nothing,
                                                  Optional ByVal b11 As Button = Nothing, Optional ByVal b12 As Button = Nothing)
            NCCommon.functionKey_ButtonClick(e, b1, b2, b3, b4, b5, b6, b7, b8, b9, b10, b11, b12)
        End Sub

        ''' <summary>Writes a table to an Excel book (see NCCommon).</summary>
        Protected Shared Sub ExcelExport(ByVal dt As DataTable, ByVal path As String, ByVal tableName As String, ByRef msg As String)
            NCCommon.ExcelExport(dt, path, tableName, msg)
        End Sub

        ''' <summary>Reads a table from an Excel book (see NCCommon).</summary>
        Protected Shared Sub ExcelImportEX(ByVal path As String, ByVal tableName As String, ByRef dt As DataTable, ByRef msg As String)
            NCCommon.ExcelImportEX(path, tableName, dt, msg)
        End Sub

        ''' <summary>Copies the kana typed into source to target (see NCCommon).</summary>
        Protected Shared Sub KanaHenkan(ByVal source As Control, ByVal target As Control)
            NCCommon.KanaHenkan(source, target)
        End Sub

    End Class

End Namespace
