<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Excel_Import_Export_KAIJO
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FxBodyControl2 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim FxBodyControl3 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim FxBodyControl4 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim FxBodyControl5 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.cmd01 = New NC.Fx.Windows.Forms.FxButton()
        Me.cmd02 = New NC.Fx.Windows.Forms.FxButton()
        Me.cmd03 = New NC.Fx.Windows.Forms.FxButton()
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.ofd01 = New System.Windows.Forms.OpenFileDialog()
        Me.fbd01 = New System.Windows.Forms.FolderBrowserDialog()
        Me.sfd01 = New System.Windows.Forms.SaveFileDialog()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.txtTeamNo = New NC.Fx.Windows.Forms.FxTextBox()
        Me.txtTeamNM = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl01.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Size = New System.Drawing.Size(100, 20)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(100, 20)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(100, 20)
        '
        'txtMyteam
        '
        Me.txtMyteam.Size = New System.Drawing.Size(100, 20)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Size = New System.Drawing.Size(100, 20)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Size = New System.Drawing.Size(100, 20)
        '
        'cmd01
        '
        Me.cmd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd01.Location = New System.Drawing.Point(12, 20)
        Me.cmd01.Name = "cmd01"
        Me.cmd01.Size = New System.Drawing.Size(175, 23)
        Me.cmd01.TabIndex = 0
        Me.cmd01.Text = "参照"
        Me.cmd01.UseVisualStyleBackColor = True
        '
        'cmd02
        '
        Me.cmd02.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.cmd02.Location = New System.Drawing.Point(144, 141)
        Me.cmd02.Name = "cmd02"
        Me.cmd02.Size = New System.Drawing.Size(87, 23)
        Me.cmd02.TabIndex = 3
        Me.cmd02.Text = "Excel出力(F4)"
        Me.cmd02.UseVisualStyleBackColor = True
        '
        'cmd03
        '
        Me.cmd03.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.cmd03.Location = New System.Drawing.Point(12, 141)
        Me.cmd03.Name = "cmd03"
        Me.cmd03.Size = New System.Drawing.Size(93, 23)
        Me.cmd03.TabIndex = 2
        Me.cmd03.Text = "Excel読込(F3)"
        Me.cmd03.UseVisualStyleBackColor = True
        '
        'txt01
        '
        Me.txt01.Location = New System.Drawing.Point(12, 104)
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(253, 20)
        Me.txt01.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(498, 221)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.Transparent
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.Blue
        Me.lbl01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(12, 46)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(567, 22)
        Me.lbl01.TabIndex = 18
        Me.lbl01.UseMnemonic = False
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.Location = New System.Drawing.Point(12, 80)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(253, 21)
        Me.lbl03.TabIndex = 21
        Me.lbl03.Text = "出力ファイル名"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        Me.lbl03.Value = "出力ファイル名"
        '
        'lbl02
        '
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.Red
        Me.lbl02.Location = New System.Drawing.Point(98, 167)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(449, 31)
        Me.lbl02.TabIndex = 22
        Me.lbl02.Text = "処理中です。しばらくお待ちください。"
        Me.lbl02.UseMnemonic = False
        Me.lbl02.Value = "処理中です。しばらくお待ちください。"
        '
        'Body
        '
        FxBodyControl2.Target = Me.cmd01
        FxBodyControl3.Target = Me.cmd02
        FxBodyControl4.Target = Me.cmd03
        FxBodyControl5.Target = Me.txt01
        Me.Body.Controls.Add(FxBodyControl2)
        Me.Body.Controls.Add(FxBodyControl3)
        Me.Body.Controls.Add(FxBodyControl4)
        Me.Body.Controls.Add(FxBodyControl5)
        Me.Body.DefaultFocus = Me.cmd01
        '
        'txtTeamNo
        '
        Me.txtTeamNo.Location = New System.Drawing.Point(409, 101)
        Me.txtTeamNo.Name = "txtTeamNo"
        Me.txtTeamNo.Size = New System.Drawing.Size(100, 20)
        Me.txtTeamNo.TabIndex = 23
        Me.txtTeamNo.Visible = False
        '
        'txtTeamNM
        '
        Me.txtTeamNM.Location = New System.Drawing.Point(409, 127)
        Me.txtTeamNM.Name = "txtTeamNM"
        Me.txtTeamNM.Size = New System.Drawing.Size(100, 20)
        Me.txtTeamNM.TabIndex = 24
        Me.txtTeamNM.Visible = False
        '
        'lbl04
        '
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.Red
        Me.lbl04.Location = New System.Drawing.Point(12, 198)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(480, 46)
        Me.lbl04.TabIndex = 25
        Me.lbl04.Text = "・Excelのシート名は「会場｣にしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・会場番号、表示順は必須項目" & _
            "です。"
        Me.lbl04.UseMnemonic = False
        Me.lbl04.Value = "・Excelのシート名は「会場｣にしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "・会場番号、表示順は必須項目" & _
            "です。"
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.Controls.Add(Me.cmd01)
        Me.pnl01.Controls.Add(Me.lbl04)
        Me.pnl01.Controls.Add(Me.cmd03)
        Me.pnl01.Controls.Add(Me.txtTeamNM)
        Me.pnl01.Controls.Add(Me.cmd02)
        Me.pnl01.Controls.Add(Me.txtTeamNo)
        Me.pnl01.Controls.Add(Me.btnClose)
        Me.pnl01.Controls.Add(Me.lbl02)
        Me.pnl01.Controls.Add(Me.lbl01)
        Me.pnl01.Controls.Add(Me.lbl03)
        Me.pnl01.Controls.Add(Me.txt01)
        Me.pnl01.Location = New System.Drawing.Point(0, 27)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(585, 245)
        Me.pnl01.TabIndex = 26
        '
        'Excel_Import_Export_KAIJO
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(585, 297)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "Excel_Import_Export_KAIJO"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl01.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents cmd03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents cmd01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents ofd01 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents fbd01 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents sfd01 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents txtTeamNo As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents txtTeamNM As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
End Class
