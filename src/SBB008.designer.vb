<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBB008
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
        Me.components = New System.ComponentModel.Container
        Me.cmd01 = New NC.Fx.Windows.Forms.FxButton
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rbt01 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdo03 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdo02 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdo01 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.prg01 = New System.Windows.Forms.ProgressBar
        Me.grp02 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmd09 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.fbd01 = New System.Windows.Forms.FolderBrowserDialog
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.FxGroupBox1.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.grp02.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Size = New System.Drawing.Size(100, 21)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(100, 21)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(100, 21)
        '
        'txtMyteam
        '
        Me.txtMyteam.Size = New System.Drawing.Size(100, 21)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Size = New System.Drawing.Size(100, 21)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Size = New System.Drawing.Size(100, 21)
        '
        'cmd01
        '
        Me.cmd01.Location = New System.Drawing.Point(308, 407)
        Me.cmd01.Name = "cmd01"
        Me.cmd01.Size = New System.Drawing.Size(75, 23)
        Me.cmd01.TabIndex = 3
        Me.cmd01.Text = "OK"
        Me.cmd01.UseVisualStyleBackColor = True
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.Controls.Add(Me.rbt01)
        Me.FxGroupBox1.Controls.Add(Me.rdo03)
        Me.FxGroupBox1.Controls.Add(Me.rdo02)
        Me.FxGroupBox1.Controls.Add(Me.rdo01)
        Me.FxGroupBox1.Location = New System.Drawing.Point(15, 15)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Size = New System.Drawing.Size(693, 71)
        Me.FxGroupBox1.TabIndex = 4
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "処理を選択してください"
        '
        'rbt01
        '
        Me.rbt01.AutoSize = True
        Me.rbt01.DefaultValue = "0"
        Me.rbt01.Location = New System.Drawing.Point(39, 38)
        Me.rbt01.Name = "rbt01"
        Me.rbt01.Size = New System.Drawing.Size(109, 18)
        Me.rbt01.TabIndex = 0
        Me.rbt01.TabStop = True
        Me.rbt01.Text = "データの保存"
        Me.rbt01.UseVisualStyleBackColor = True
        '
        'rdo03
        '
        Me.rdo03.AutoSize = True
        Me.rdo03.DefaultValue = "0"
        Me.rdo03.Location = New System.Drawing.Point(242, 38)
        Me.rdo03.Name = "rdo03"
        Me.rdo03.Size = New System.Drawing.Size(172, 18)
        Me.rdo03.TabIndex = 1
        Me.rdo03.TabStop = True
        Me.rdo03.Text = "Windmill データの読込"
        Me.rdo03.UseVisualStyleBackColor = True
        '
        'rdo02
        '
        Me.rdo02.AutoSize = True
        Me.rdo02.DefaultValue = "0"
        Me.rdo02.Location = New System.Drawing.Point(536, 20)
        Me.rdo02.Name = "rdo02"
        Me.rdo02.Size = New System.Drawing.Size(151, 18)
        Me.rdo02.TabIndex = 1
        Me.rdo02.TabStop = True
        Me.rdo02.Text = "Hiballデータの読込"
        Me.rdo02.UseVisualStyleBackColor = True
        Me.rdo02.Visible = False
        '
        'rdo01
        '
        Me.rdo01.AutoSize = True
        Me.rdo01.DefaultValue = "0"
        Me.rdo01.Location = New System.Drawing.Point(501, 38)
        Me.rdo01.Name = "rdo01"
        Me.rdo01.Size = New System.Drawing.Size(123, 18)
        Me.rdo01.TabIndex = 2
        Me.rdo01.TabStop = True
        Me.rdo01.Text = "データの初期化"
        Me.rdo01.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(615, 15)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 22
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txt01
        '
        Me.txt01.Location = New System.Drawing.Point(15, 113)
        Me.txt01.Multiline = True
        Me.txt01.Name = "txt01"
        Me.txt01.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txt01.Size = New System.Drawing.Size(693, 281)
        Me.txt01.TabIndex = 23
        Me.txt01.TabStop = False
        Me.txt01.Visible = False
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.prg01)
        Me.pnl01.Controls.Add(Me.grp02)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.cmd01)
        Me.pnl01.Controls.Add(Me.txt01)
        Me.pnl01.Controls.Add(Me.FxGroupBox1)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 24)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(724, 521)
        Me.pnl01.TabIndex = 24
        '
        'prg01
        '
        Me.prg01.Location = New System.Drawing.Point(15, 435)
        Me.prg01.Name = "prg01"
        Me.prg01.Size = New System.Drawing.Size(690, 23)
        Me.prg01.TabIndex = 39
        '
        'grp02
        '
        Me.grp02.Controls.Add(Me.FxLabel1)
        Me.grp02.Controls.Add(Me.txt02)
        Me.grp02.Controls.Add(Me.FxLabel2)
        Me.grp02.Controls.Add(Me.lbl01)
        Me.grp02.Controls.Add(Me.cmd09)
        Me.grp02.Location = New System.Drawing.Point(15, 93)
        Me.grp02.Name = "grp02"
        Me.grp02.Size = New System.Drawing.Size(693, 141)
        Me.grp02.TabIndex = 38
        Me.grp02.TabStop = False
        Me.grp02.Text = "データの保存"
        '
        'FxLabel1
        '
        Me.FxLabel1.AutoSize = True
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.FxLabel1.Location = New System.Drawing.Point(15, 28)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(259, 14)
        Me.FxLabel1.TabIndex = 20
        Me.FxLabel1.Text = "保存先のフォルダを選択してください。"
        Me.FxLabel1.UseMnemonic = False
        Me.FxLabel1.Value = "保存先のフォルダを選択してください。"
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.Location = New System.Drawing.Point(9, 99)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(671, 22)
        Me.txt02.TabIndex = 1
        '
        'FxLabel2
        '
        Me.FxLabel2.AutoSize = True
        Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.FxLabel2.Location = New System.Drawing.Point(15, 82)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(245, 14)
        Me.FxLabel2.TabIndex = 24
        Me.FxLabel2.Text = "保存ファイル名を入力してください。"
        Me.FxLabel2.UseMnemonic = False
        Me.FxLabel2.Value = "保存ファイル名を入力してください。"
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.White
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(109, 47)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(571, 22)
        Me.lbl01.TabIndex = 19
        Me.lbl01.UseMnemonic = False
        '
        'cmd09
        '
        Me.cmd09.Location = New System.Drawing.Point(9, 45)
        Me.cmd09.Name = "cmd09"
        Me.cmd09.Size = New System.Drawing.Size(94, 23)
        Me.cmd09.TabIndex = 0
        Me.cmd09.Text = "ﾌｫﾙﾀﾞ選択"
        Me.cmd09.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.Controls.Add(Me.btnClose)
        Me.pnl02.Location = New System.Drawing.Point(15, 464)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(693, 45)
        Me.pnl02.TabIndex = 25
        '
        'Timer1
        '
        '
        'SBB008
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(724, 567)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.Name = "SBB008"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.FxGroupBox1.ResumeLayout(False)
        Me.FxGroupBox1.PerformLayout()
        Me.pnl01.ResumeLayout(False)
        Me.pnl01.PerformLayout()
        Me.grp02.ResumeLayout(False)
        Me.grp02.PerformLayout()
        Me.pnl02.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmd01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxGroupBox1 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rdo02 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdo01 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents rdo03 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents rbt01 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents grp02 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmd09 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents fbd01 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents prg01 As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
