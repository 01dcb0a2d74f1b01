<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScoreMenu_初期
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
        Me.bgWorker = New System.ComponentModel.BackgroundWorker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.pnl01 = New System.Windows.Forms.Panel
        Me.pnl03 = New System.Windows.Forms.Panel
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btn09 = New NC.Fx.Windows.Forms.FxButton
        Me.btn08 = New NC.Fx.Windows.Forms.FxButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btn07 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl02 = New System.Windows.Forms.Panel
        Me.grp01 = New System.Windows.Forms.GroupBox
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.btn14 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl04 = New System.Windows.Forms.Panel
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.btn15 = New NC.Fx.Windows.Forms.FxButton
        Me.btn12 = New NC.Fx.Windows.Forms.FxButton
        Me.btn11 = New NC.Fx.Windows.Forms.FxButton
        Me.btn10 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl05 = New System.Windows.Forms.Panel
        Me.pnl06 = New System.Windows.Forms.Panel
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.Panel1.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.grp01.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Location = New System.Drawing.Point(836, 2)
        Me.txtMode.TabIndex = 0
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.TabIndex = 0
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.TabIndex = 0
        '
        'txtMyteam
        '
        Me.txtMyteam.TabIndex = 0
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.TabIndex = 0
        '
        'txtGameStyle
        '
        Me.txtGameStyle.TabIndex = 0
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.pnl01)
        Me.Panel1.Controls.Add(Me.pnl05)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 24)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1019, 680)
        Me.Panel1.TabIndex = 3
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.AutoSize = True
        Me.pnl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl04)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 0)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(1015, 610)
        Me.pnl01.TabIndex = 0
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.GroupBox2)
        Me.pnl03.Controls.Add(Me.GroupBox1)
        Me.pnl03.Location = New System.Drawing.Point(0, 228)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(1015, 193)
        Me.pnl03.TabIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox2.Controls.Add(Me.btn09)
        Me.GroupBox2.Controls.Add(Me.btn08)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(521, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(481, 179)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "報告書作成"
        '
        'btn09
        '
        Me.btn09.Location = New System.Drawing.Point(169, 33)
        Me.btn09.Name = "btn09"
        Me.btn09.Size = New System.Drawing.Size(205, 50)
        Me.btn09.TabIndex = 0
        Me.btn09.Text = "印刷"
        Me.btn09.UseVisualStyleBackColor = True
        '
        'btn08
        '
        Me.btn08.Location = New System.Drawing.Point(169, 106)
        Me.btn08.Name = "btn08"
        Me.btn08.Size = New System.Drawing.Size(205, 50)
        Me.btn08.TabIndex = 1
        Me.btn08.Text = "新記録編集・印刷"
        Me.btn08.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.GroupBox1.Controls.Add(Me.btn07)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(464, 179)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "試合成績"
        '
        'btn07
        '
        Me.btn07.Location = New System.Drawing.Point(117, 77)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(200, 50)
        Me.btn07.TabIndex = 0
        Me.btn07.Text = "試合情報の登録･編集"
        Me.btn07.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.Controls.Add(Me.grp01)
        Me.pnl02.Location = New System.Drawing.Point(0, 0)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(1015, 229)
        Me.pnl02.TabIndex = 0
        '
        'grp01
        '
        Me.grp01.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.grp01.Controls.Add(Me.btn05)
        Me.grp01.Controls.Add(Me.btn01)
        Me.grp01.Controls.Add(Me.btn04)
        Me.grp01.Controls.Add(Me.btn06)
        Me.grp01.Controls.Add(Me.btn02)
        Me.grp01.Controls.Add(Me.btn03)
        Me.grp01.Controls.Add(Me.btn14)
        Me.grp01.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grp01.Location = New System.Drawing.Point(12, 3)
        Me.grp01.Name = "grp01"
        Me.grp01.Size = New System.Drawing.Size(990, 216)
        Me.grp01.TabIndex = 0
        Me.grp01.TabStop = False
        Me.grp01.Text = "大会準備"
        '
        'btn05
        '
        Me.btn05.Location = New System.Drawing.Point(402, 82)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(205, 50)
        Me.btn05.TabIndex = 4
        Me.btn05.Text = "5.登録状況表示"
        Me.btn05.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Location = New System.Drawing.Point(19, 21)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(205, 50)
        Me.btn01.TabIndex = 0
        Me.btn01.Text = "1.大会名・規定数の登録"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'btn04
        '
        Me.btn04.Location = New System.Drawing.Point(402, 21)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(205, 50)
        Me.btn04.TabIndex = 3
        Me.btn04.Text = "4.チーム・選手の登録"
        Me.btn04.UseVisualStyleBackColor = True
        '
        'btn06
        '
        Me.btn06.Location = New System.Drawing.Point(738, 19)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(205, 50)
        Me.btn06.TabIndex = 5
        Me.btn06.Text = "6.都道府県・市区町村の登録"
        Me.btn06.UseVisualStyleBackColor = True
        '
        'btn02
        '
        Me.btn02.Location = New System.Drawing.Point(19, 82)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(205, 50)
        Me.btn02.TabIndex = 1
        Me.btn02.Text = "2.会場の登録"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn03
        '
        Me.btn03.Location = New System.Drawing.Point(19, 148)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(205, 50)
        Me.btn03.TabIndex = 2
        Me.btn03.Text = "3.審判・記録・放送員の登録"
        Me.btn03.UseVisualStyleBackColor = True
        '
        'btn14
        '
        Me.btn14.Location = New System.Drawing.Point(738, 82)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(205, 50)
        Me.btn14.TabIndex = 6
        Me.btn14.Text = "7.第ｎ回戦・第ｎ試合の登録"
        Me.btn14.UseVisualStyleBackColor = True
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.GroupBox4)
        Me.pnl04.Location = New System.Drawing.Point(0, 420)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(1015, 173)
        Me.pnl04.TabIndex = 2
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GroupBox4.Controls.Add(Me.btn15)
        Me.GroupBox4.Controls.Add(Me.btn12)
        Me.GroupBox4.Controls.Add(Me.btn11)
        Me.GroupBox4.Controls.Add(Me.btn10)
        Me.GroupBox4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox4.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(990, 158)
        Me.GroupBox4.TabIndex = 0
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "データ操作"
        '
        'btn15
        '
        Me.btn15.Location = New System.Drawing.Point(402, 21)
        Me.btn15.Name = "btn15"
        Me.btn15.Size = New System.Drawing.Size(205, 50)
        Me.btn15.TabIndex = 2
        Me.btn15.Text = "Hiballデータの読込"
        Me.btn15.UseVisualStyleBackColor = True
        '
        'btn12
        '
        Me.btn12.Location = New System.Drawing.Point(678, 21)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(205, 50)
        Me.btn12.TabIndex = 3
        Me.btn12.Text = "通算成績情報作成"
        Me.btn12.UseVisualStyleBackColor = True
        '
        'btn11
        '
        Me.btn11.Location = New System.Drawing.Point(117, 21)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(200, 50)
        Me.btn11.TabIndex = 0
        Me.btn11.Text = "データの保存／読込"
        Me.btn11.UseVisualStyleBackColor = True
        '
        'btn10
        '
        Me.btn10.Location = New System.Drawing.Point(117, 90)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(200, 50)
        Me.btn10.TabIndex = 1
        Me.btn10.Text = "　　　大会記録情報の更新　　　(上書き／追加)"
        Me.btn10.UseVisualStyleBackColor = True
        '
        'pnl05
        '
        Me.pnl05.AutoScroll = True
        Me.pnl05.Controls.Add(Me.pnl06)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl05.Location = New System.Drawing.Point(0, 610)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(1015, 66)
        Me.pnl05.TabIndex = 2
        '
        'pnl06
        '
        Me.pnl06.AutoScroll = True
        Me.pnl06.Controls.Add(Me.btnClose)
        Me.pnl06.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl06.Location = New System.Drawing.Point(902, 0)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(113, 66)
        Me.pnl06.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(14, 16)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 34)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'ScoreMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(1019, 726)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "ScoreMenu"
        Me.ShowInTaskbar = True
        Me.Controls.SetChildIndex(Me.Panel1, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl03.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.grp01.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btn07 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents btn09 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn08 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl04 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents btn12 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn11 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn10 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As System.Windows.Forms.Panel
    Friend WithEvents grp01 As System.Windows.Forms.GroupBox
    Friend WithEvents btn05 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn04 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn06 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn14 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl05 As System.Windows.Forms.Panel
    Friend WithEvents pnl06 As System.Windows.Forms.Panel
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl01 As System.Windows.Forms.Panel
    Friend WithEvents pnl03 As System.Windows.Forms.Panel
    Friend WithEvents btn15 As NC.Fx.Windows.Forms.FxButton
End Class
