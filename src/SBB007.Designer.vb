<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBB007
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmd09 = New NC.Fx.Windows.Forms.FxButton
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rdo01 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdo02 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel
        Me.prg01 = New System.Windows.Forms.ProgressBar
        Me.cmd01 = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.ofd01 = New System.Windows.Forms.OpenFileDialog
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.FxGroupBox1.SuspendLayout()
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
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel1.ForeColor = System.Drawing.Color.White
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(15, 15)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(140, 21)
        Me.FxLabel1.TabIndex = 10
        Me.FxLabel1.Text = "現在の大会名"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel1.UseMnemonic = False
        '
        'lbl02
        '
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Location = New System.Drawing.Point(161, 15)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(447, 21)
        Me.lbl02.TabIndex = 11
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl02.UseMnemonic = False
        '
        'FxLabel2
        '
        Me.FxLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel2.ForeColor = System.Drawing.Color.White
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(15, 48)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(140, 21)
        Me.FxLabel2.TabIndex = 12
        Me.FxLabel2.Text = "読込元ファイル"
        Me.FxLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel2.UseMnemonic = False
        '
        'lbl01
        '
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Location = New System.Drawing.Point(161, 48)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(447, 21)
        Me.lbl01.TabIndex = 13
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl01.UseMnemonic = False
        '
        'cmd09
        '
        Me.cmd09.Location = New System.Drawing.Point(614, 47)
        Me.cmd09.Name = "cmd09"
        Me.cmd09.Size = New System.Drawing.Size(75, 23)
        Me.cmd09.TabIndex = 0
        Me.cmd09.Text = "参照"
        Me.cmd09.UseVisualStyleBackColor = True
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.Controls.Add(Me.rdo01)
        Me.FxGroupBox1.Controls.Add(Me.rdo02)
        Me.FxGroupBox1.Location = New System.Drawing.Point(15, 82)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Size = New System.Drawing.Size(674, 60)
        Me.FxGroupBox1.TabIndex = 1
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "同じデータがある場合"
        '
        'rdo01
        '
        Me.rdo01.AutoSize = True
        Me.rdo01.DefaultValue = "0"
        Me.rdo01.Location = New System.Drawing.Point(39, 26)
        Me.rdo01.Name = "rdo01"
        Me.rdo01.Size = New System.Drawing.Size(160, 18)
        Me.rdo01.TabIndex = 0
        Me.rdo01.Text = "上書き（読込元で更新）"
        Me.rdo01.UseVisualStyleBackColor = True
        '
        'rdo02
        '
        Me.rdo02.AutoSize = True
        Me.rdo02.Checked = True
        Me.rdo02.DefaultValue = "0"
        Me.rdo02.Location = New System.Drawing.Point(280, 26)
        Me.rdo02.Name = "rdo02"
        Me.rdo02.Size = New System.Drawing.Size(200, 18)
        Me.rdo02.TabIndex = 1
        Me.rdo02.TabStop = True
        Me.rdo02.Text = "追加（ないデータだけ追加）"
        Me.rdo02.UseVisualStyleBackColor = True
        '
        'lbl04
        '
        Me.lbl04.Location = New System.Drawing.Point(15, 155)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(674, 18)
        Me.lbl04.TabIndex = 14
        Me.lbl04.UseMnemonic = False
        '
        'prg01
        '
        Me.prg01.Location = New System.Drawing.Point(15, 176)
        Me.prg01.Name = "prg01"
        Me.prg01.Size = New System.Drawing.Size(674, 18)
        Me.prg01.TabIndex = 15
        '
        'cmd01
        '
        Me.cmd01.Location = New System.Drawing.Point(508, 210)
        Me.cmd01.Name = "cmd01"
        Me.cmd01.Size = New System.Drawing.Size(85, 27)
        Me.cmd01.TabIndex = 2
        Me.cmd01.Text = "実行(F10)"
        Me.cmd01.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(604, 210)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(85, 27)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ofd01
        '
        Me.ofd01.DefaultExt = "mdb"
        '
        'pnl01
        '
        Me.pnl01.Controls.Add(Me.FxLabel1)
        Me.pnl01.Controls.Add(Me.lbl02)
        Me.pnl01.Controls.Add(Me.FxLabel2)
        Me.pnl01.Controls.Add(Me.lbl01)
        Me.pnl01.Controls.Add(Me.cmd09)
        Me.pnl01.Controls.Add(Me.FxGroupBox1)
        Me.pnl01.Controls.Add(Me.lbl04)
        Me.pnl01.Controls.Add(Me.prg01)
        Me.pnl01.Controls.Add(Me.cmd01)
        Me.pnl01.Controls.Add(Me.btnClose)
        Me.pnl01.Location = New System.Drawing.Point(0, 27)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(705, 250)
        Me.pnl01.TabIndex = 0
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.cmd09
        '
        'SBB007
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(705, 280)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "SBB007"
        Me.Text = "大会記録情報の更新"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmd09 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxGroupBox1 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rdo01 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdo02 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents prg01 As System.Windows.Forms.ProgressBar
    Friend WithEvents cmd01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents ofd01 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
End Class
