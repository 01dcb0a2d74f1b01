<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScoreMenu_bk20170424
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーに必要です。
    Private components As System.ComponentModel.IContainer

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("大会準備")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("報告書作成")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("試合成績", New System.Windows.Forms.TreeNode() {TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("データ操作")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HOME", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode3, TreeNode4})
        Me.bgWorker = New System.ComponentModel.BackgroundWorker
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.btn105 = New NC.Fx.Windows.Forms.FxButton
        Me.btn104 = New NC.Fx.Windows.Forms.FxButton
        Me.btn103 = New NC.Fx.Windows.Forms.FxButton
        Me.btn102 = New NC.Fx.Windows.Forms.FxButton
        Me.btn101 = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TreeView1 = New System.Windows.Forms.TreeView
        Me.f6 = New System.Windows.Forms.FlowLayoutPanel
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton
        Me.btn14 = New NC.Fx.Windows.Forms.FxButton
        Me.btn08 = New NC.Fx.Windows.Forms.FxButton
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton
        Me.btn09 = New NC.Fx.Windows.Forms.FxButton
        Me.btn11 = New NC.Fx.Windows.Forms.FxButton
        Me.btn10 = New NC.Fx.Windows.Forms.FxButton
        Me.btn07 = New NC.Fx.Windows.Forms.FxButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.f6.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.Panel1.Controls.Add(Me.SplitContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(980, 486)
        Me.Panel1.TabIndex = 3
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.MistyRose
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn105)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn104)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn103)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn102)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn101)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnClose)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.PictureBox2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(976, 482)
        Me.SplitContainer2.SplitterDistance = 85
        Me.SplitContainer2.TabIndex = 4
        '
        'btn105
        '
        Me.btn105.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn105.BackColor = System.Drawing.Color.Snow
        Me.btn105.Location = New System.Drawing.Point(239, 51)
        Me.btn105.Name = "btn105"
        Me.btn105.Size = New System.Drawing.Size(110, 30)
        Me.btn105.TabIndex = 42
        Me.btn105.Text = "HOME"
        Me.btn105.UseVisualStyleBackColor = False
        '
        'btn104
        '
        Me.btn104.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn104.BackColor = System.Drawing.Color.Aquamarine
        Me.btn104.Location = New System.Drawing.Point(703, 51)
        Me.btn104.Name = "btn104"
        Me.btn104.Size = New System.Drawing.Size(110, 30)
        Me.btn104.TabIndex = 41
        Me.btn104.Text = "データ操作"
        Me.btn104.UseVisualStyleBackColor = False
        '
        'btn103
        '
        Me.btn103.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn103.BackColor = System.Drawing.Color.Silver
        Me.btn103.Location = New System.Drawing.Point(587, 51)
        Me.btn103.Name = "btn103"
        Me.btn103.Size = New System.Drawing.Size(110, 30)
        Me.btn103.TabIndex = 40
        Me.btn103.Text = "報告書作成"
        Me.btn103.UseVisualStyleBackColor = False
        '
        'btn102
        '
        Me.btn102.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn102.BackColor = System.Drawing.Color.GreenYellow
        Me.btn102.Location = New System.Drawing.Point(471, 51)
        Me.btn102.Name = "btn102"
        Me.btn102.Size = New System.Drawing.Size(110, 30)
        Me.btn102.TabIndex = 39
        Me.btn102.Text = "試合成績"
        Me.btn102.UseVisualStyleBackColor = False
        '
        'btn101
        '
        Me.btn101.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn101.BackColor = System.Drawing.Color.Khaki
        Me.btn101.Location = New System.Drawing.Point(355, 51)
        Me.btn101.Name = "btn101"
        Me.btn101.Size = New System.Drawing.Size(110, 30)
        Me.btn101.TabIndex = 38
        Me.btn101.Text = "大会準備"
        Me.btn101.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(837, 51)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(110, 30)
        Me.btnClose.TabIndex = 37
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(287, 578)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(8, 19)
        Me.DateTimePicker2.TabIndex = 6
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.head_logo1
        Me.PictureBox2.Location = New System.Drawing.Point(10, 2)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(240, 76)
        Me.PictureBox2.TabIndex = 0
        Me.PictureBox2.TabStop = False
        '
        'SplitContainer1
        '
        Me.SplitContainer1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.DateTimePicker1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.TreeView1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer1.Panel2.Controls.Add(Me.f6)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(976, 393)
        Me.SplitContainer1.SplitterDistance = 238
        Me.SplitContainer1.TabIndex = 1
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(287, 578)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(8, 19)
        Me.DateTimePicker1.TabIndex = 6
        '
        'TreeView1
        '
        Me.TreeView1.BackColor = System.Drawing.Color.White
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TreeView1.Indent = 35
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.ForeColor = System.Drawing.Color.Black
        TreeNode1.Name = "大会準備"
        TreeNode1.Tag = "taikai"
        TreeNode1.Text = "大会準備"
        TreeNode2.ForeColor = System.Drawing.Color.Black
        TreeNode2.Name = "報告書作成"
        TreeNode2.Tag = "hokokusho"
        TreeNode2.Text = "報告書作成"
        TreeNode3.ForeColor = System.Drawing.Color.Black
        TreeNode3.Name = "試合成績"
        TreeNode3.Tag = "siai"
        TreeNode3.Text = "試合成績"
        TreeNode4.ForeColor = System.Drawing.Color.Black
        TreeNode4.Name = "データ操作"
        TreeNode4.Tag = "data"
        TreeNode4.Text = "データ操作"
        TreeNode5.ForeColor = System.Drawing.Color.Black
        TreeNode5.Name = "windmill"
        TreeNode5.Tag = "windmill"
        TreeNode5.Text = "HOME"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode5})
        Me.TreeView1.Size = New System.Drawing.Size(234, 389)
        Me.TreeView1.TabIndex = 0
        '
        'f6
        '
        Me.f6.AutoSize = True
        Me.f6.BackColor = System.Drawing.Color.Transparent
        Me.f6.Controls.Add(Me.btn01)
        Me.f6.Controls.Add(Me.btn02)
        Me.f6.Controls.Add(Me.btn03)
        Me.f6.Controls.Add(Me.btn04)
        Me.f6.Controls.Add(Me.btn06)
        Me.f6.Controls.Add(Me.btn14)
        Me.f6.Controls.Add(Me.btn08)
        Me.f6.Controls.Add(Me.btn05)
        Me.f6.Controls.Add(Me.btn09)
        Me.f6.Controls.Add(Me.btn11)
        Me.f6.Controls.Add(Me.btn10)
        Me.f6.Controls.Add(Me.btn07)
        Me.f6.Dock = System.Windows.Forms.DockStyle.Top
        Me.f6.Location = New System.Drawing.Point(0, 0)
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(730, 204)
        Me.f6.TabIndex = 17
        '
        'btn01
        '
        Me.btn01.BackColor = System.Drawing.Color.Khaki
        Me.btn01.Location = New System.Drawing.Point(3, 3)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(230, 45)
        Me.btn01.TabIndex = 20
        Me.btn01.Text = "1.大会名・規定数の登録"
        Me.btn01.UseVisualStyleBackColor = False
        '
        'btn02
        '
        Me.btn02.BackColor = System.Drawing.Color.Khaki
        Me.btn02.Location = New System.Drawing.Point(239, 3)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(230, 45)
        Me.btn02.TabIndex = 22
        Me.btn02.Text = "2.会場の登録"
        Me.btn02.UseVisualStyleBackColor = False
        '
        'btn03
        '
        Me.btn03.BackColor = System.Drawing.Color.Khaki
        Me.btn03.Location = New System.Drawing.Point(475, 3)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(230, 45)
        Me.btn03.TabIndex = 24
        Me.btn03.Text = "3.審判・記録・放送員の登録"
        Me.btn03.UseVisualStyleBackColor = False
        '
        'btn04
        '
        Me.btn04.BackColor = System.Drawing.Color.Khaki
        Me.btn04.Location = New System.Drawing.Point(3, 54)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(230, 45)
        Me.btn04.TabIndex = 27
        Me.btn04.Text = "4.チーム・選手の登録"
        Me.btn04.UseVisualStyleBackColor = False
        '
        'btn06
        '
        Me.btn06.BackColor = System.Drawing.Color.Khaki
        Me.btn06.Location = New System.Drawing.Point(239, 54)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(230, 45)
        Me.btn06.TabIndex = 29
        Me.btn06.Text = "5.都道府県・市区町村の登録"
        Me.btn06.UseVisualStyleBackColor = False
        '
        'btn14
        '
        Me.btn14.BackColor = System.Drawing.Color.Khaki
        Me.btn14.Location = New System.Drawing.Point(475, 54)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(230, 45)
        Me.btn14.TabIndex = 30
        Me.btn14.Text = "6.第ｎ回戦・第ｎ試合の登録"
        Me.btn14.UseVisualStyleBackColor = False
        '
        'btn08
        '
        Me.btn08.BackColor = System.Drawing.Color.AliceBlue
        Me.btn08.Location = New System.Drawing.Point(3, 105)
        Me.btn08.Name = "btn08"
        Me.btn08.Size = New System.Drawing.Size(230, 45)
        Me.btn08.TabIndex = 21
        Me.btn08.Text = "1.新記録編集・新記録の印刷"
        Me.btn08.UseVisualStyleBackColor = False
        '
        'btn05
        '
        Me.btn05.BackColor = System.Drawing.Color.Snow
        Me.btn05.Location = New System.Drawing.Point(239, 105)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(230, 45)
        Me.btn05.TabIndex = 28
        Me.btn05.Text = "登録状況表示"
        Me.btn05.UseVisualStyleBackColor = False
        '
        'btn09
        '
        Me.btn09.BackColor = System.Drawing.Color.AliceBlue
        Me.btn09.Location = New System.Drawing.Point(475, 105)
        Me.btn09.Name = "btn09"
        Me.btn09.Size = New System.Drawing.Size(230, 45)
        Me.btn09.TabIndex = 17
        Me.btn09.Text = "2.大会・記録の印刷"
        Me.btn09.UseVisualStyleBackColor = False
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.Color.Aquamarine
        Me.btn11.Location = New System.Drawing.Point(3, 156)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(230, 45)
        Me.btn11.TabIndex = 16
        Me.btn11.Text = "1.データの保存／読込"
        Me.btn11.UseVisualStyleBackColor = False
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.Color.Aquamarine
        Me.btn10.Location = New System.Drawing.Point(239, 156)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(230, 45)
        Me.btn10.TabIndex = 23
        Me.btn10.Text = "2.大会記録情報の更新(上書き/追加)"
        Me.btn10.UseVisualStyleBackColor = False
        '
        'btn07
        '
        Me.btn07.BackColor = System.Drawing.Color.GreenYellow
        Me.btn07.Location = New System.Drawing.Point(475, 156)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(230, 45)
        Me.btn07.TabIndex = 19
        Me.btn07.Text = "試合情報の登録･編集"
        Me.btn07.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(-2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(823, 475)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'ScoreMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(980, 534)
        Me.Controls.Add(Me.Panel1)
        Me.MaximizeBox = False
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
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.f6.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bgWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents f6 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btn05 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn04 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn06 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn14 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn07 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn08 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn09 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn11 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn10 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn105 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn104 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn103 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn102 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn101 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox

End Class
