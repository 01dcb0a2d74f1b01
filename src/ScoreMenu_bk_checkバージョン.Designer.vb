<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ScoreMenu_bk_checkバージョン
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("大会準備")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("報告書作成")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("試合成績", New System.Windows.Forms.TreeNode() {TreeNode3})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("データ操作")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("windmill", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode2, TreeNode4})
        Me.bgWorker = New System.ComponentModel.BackgroundWorker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.f10 = New System.Windows.Forms.FlowLayoutPanel()
        Me.f1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn14 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton()
        Me.f2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn07 = New NC.Fx.Windows.Forms.FxButton()
        Me.f3 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn09 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn08 = New NC.Fx.Windows.Forms.FxButton()
        Me.f4 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn11 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn10 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn15 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn12 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn101 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn102 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn103 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn104 = New NC.Fx.Windows.Forms.FxButton()
        Me.f7 = New System.Windows.Forms.FlowLayoutPanel()
        Me.btn105 = New NC.Fx.Windows.Forms.FxButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.f6 = New System.Windows.Forms.FlowLayoutPanel()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.f10.SuspendLayout()
        Me.f1.SuspendLayout()
        Me.f2.SuspendLayout()
        Me.f3.SuspendLayout()
        Me.f4.SuspendLayout()
        Me.f7.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.f6.SuspendLayout()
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
        'bgWorker
        '
        '
        'Panel1
        '
        Me.Panel1.AutoScroll = True
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.SplitContainer2)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 26)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(971, 760)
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
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnClose)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(967, 756)
        Me.SplitContainer2.SplitterDistance = 63
        Me.SplitContainer2.TabIndex = 4
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(732, 26)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(165, 34)
        Me.btnClose.TabIndex = 19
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
        Me.SplitContainer1.Panel2.Controls.Add(Me.f10)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PictureBox1)
        Me.SplitContainer1.Size = New System.Drawing.Size(967, 689)
        Me.SplitContainer1.SplitterDistance = 254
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
        Me.TreeView1.CheckBoxes = True
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TreeView1.Indent = 35
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.Name = "大会準備"
        TreeNode1.Tag = "taikai"
        TreeNode1.Text = "大会準備"
        TreeNode3.Name = "報告書作成"
        TreeNode3.Tag = "hokokusho"
        TreeNode3.Text = "報告書作成"
        TreeNode2.Name = "試合成績"
        TreeNode2.Tag = "siai"
        TreeNode2.Text = "試合成績"
        TreeNode4.Name = "データ操作"
        TreeNode4.Tag = "data"
        TreeNode4.Text = "データ操作"
        TreeNode5.ForeColor = System.Drawing.Color.Black
        TreeNode5.Name = "windmill"
        TreeNode5.Tag = "windmill"
        TreeNode5.Text = "windmill"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode5})
        Me.TreeView1.Size = New System.Drawing.Size(250, 685)
        Me.TreeView1.TabIndex = 0
        '
        'f10
        '
        Me.f10.AutoSize = True
        Me.f10.BackColor = System.Drawing.Color.Transparent
        Me.f10.Controls.Add(Me.f1)
        Me.f10.Controls.Add(Me.f2)
        Me.f10.Controls.Add(Me.f3)
        Me.f10.Controls.Add(Me.f4)
        Me.f10.Controls.Add(Me.f7)
        Me.f10.Controls.Add(Me.f6)
        Me.f10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.f10.Location = New System.Drawing.Point(0, 0)
        Me.f10.Name = "f10"
        Me.f10.Size = New System.Drawing.Size(705, 685)
        Me.f10.TabIndex = 17
        '
        'f1
        '
        Me.f1.AutoSize = True
        Me.f1.BackColor = System.Drawing.Color.Transparent
        Me.f1.Controls.Add(Me.btn01)
        Me.f1.Controls.Add(Me.btn02)
        Me.f1.Controls.Add(Me.btn03)
        Me.f1.Controls.Add(Me.btn04)
        Me.f1.Controls.Add(Me.btn06)
        Me.f1.Controls.Add(Me.btn14)
        Me.f1.Controls.Add(Me.btn05)
        Me.f1.Dock = System.Windows.Forms.DockStyle.Top
        Me.f1.Location = New System.Drawing.Point(3, 3)
        Me.f1.Name = "f1"
        Me.f1.Size = New System.Drawing.Size(633, 168)
        Me.f1.TabIndex = 36
        '
        'btn01
        '
        Me.btn01.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn01.Location = New System.Drawing.Point(3, 3)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(205, 50)
        Me.btn01.TabIndex = 20
        Me.btn01.Text = "1.大会名・規定数の登録"
        Me.btn01.UseVisualStyleBackColor = False
        '
        'btn02
        '
        Me.btn02.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn02.Location = New System.Drawing.Point(214, 3)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(205, 50)
        Me.btn02.TabIndex = 22
        Me.btn02.Text = "2.会場の登録"
        Me.btn02.UseVisualStyleBackColor = False
        '
        'btn03
        '
        Me.btn03.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn03.Location = New System.Drawing.Point(425, 3)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(205, 50)
        Me.btn03.TabIndex = 24
        Me.btn03.Text = "3.審判・記録・放送員の登録"
        Me.btn03.UseVisualStyleBackColor = False
        '
        'btn04
        '
        Me.btn04.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn04.Location = New System.Drawing.Point(3, 59)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(205, 50)
        Me.btn04.TabIndex = 27
        Me.btn04.Text = "4.チーム・選手の登録"
        Me.btn04.UseVisualStyleBackColor = False
        '
        'btn06
        '
        Me.btn06.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn06.Location = New System.Drawing.Point(214, 59)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(205, 50)
        Me.btn06.TabIndex = 29
        Me.btn06.Text = "5.都道府県・市区町村の登録"
        Me.btn06.UseVisualStyleBackColor = False
        '
        'btn14
        '
        Me.btn14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn14.Location = New System.Drawing.Point(425, 59)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(205, 50)
        Me.btn14.TabIndex = 30
        Me.btn14.Text = "6.第ｎ回戦・第ｎ試合の登録"
        Me.btn14.UseVisualStyleBackColor = False
        '
        'btn05
        '
        Me.btn05.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn05.Location = New System.Drawing.Point(3, 115)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(205, 50)
        Me.btn05.TabIndex = 28
        Me.btn05.Text = "7.登録状況表示"
        Me.btn05.UseVisualStyleBackColor = False
        '
        'f2
        '
        Me.f2.AutoSize = True
        Me.f2.BackColor = System.Drawing.Color.Transparent
        Me.f2.Controls.Add(Me.btn07)
        Me.f2.Dock = System.Windows.Forms.DockStyle.Top
        Me.f2.Location = New System.Drawing.Point(3, 177)
        Me.f2.Name = "f2"
        Me.f2.Size = New System.Drawing.Size(211, 56)
        Me.f2.TabIndex = 38
        '
        'btn07
        '
        Me.btn07.BackColor = System.Drawing.Color.Khaki
        Me.btn07.Location = New System.Drawing.Point(3, 3)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(205, 50)
        Me.btn07.TabIndex = 19
        Me.btn07.Text = "試合情報の登録･編集"
        Me.btn07.UseVisualStyleBackColor = False
        '
        'f3
        '
        Me.f3.AutoSize = True
        Me.f3.BackColor = System.Drawing.Color.Transparent
        Me.f3.Controls.Add(Me.btn09)
        Me.f3.Controls.Add(Me.btn08)
        Me.f3.Dock = System.Windows.Forms.DockStyle.Top
        Me.f3.Location = New System.Drawing.Point(220, 177)
        Me.f3.Name = "f3"
        Me.f3.Size = New System.Drawing.Size(422, 56)
        Me.f3.TabIndex = 39
        '
        'btn09
        '
        Me.btn09.BackColor = System.Drawing.Color.PaleGreen
        Me.btn09.Location = New System.Drawing.Point(3, 3)
        Me.btn09.Name = "btn09"
        Me.btn09.Size = New System.Drawing.Size(205, 50)
        Me.btn09.TabIndex = 17
        Me.btn09.Text = "印刷"
        Me.btn09.UseVisualStyleBackColor = False
        '
        'btn08
        '
        Me.btn08.BackColor = System.Drawing.Color.PaleGreen
        Me.btn08.Location = New System.Drawing.Point(214, 3)
        Me.btn08.Name = "btn08"
        Me.btn08.Size = New System.Drawing.Size(205, 50)
        Me.btn08.TabIndex = 21
        Me.btn08.Text = "新記録編集・印刷"
        Me.btn08.UseVisualStyleBackColor = False
        '
        'f4
        '
        Me.f4.AutoSize = True
        Me.f4.BackColor = System.Drawing.Color.Transparent
        Me.f4.Controls.Add(Me.btn11)
        Me.f4.Controls.Add(Me.btn12)
        Me.f4.Controls.Add(Me.btn15)
        Me.f4.Controls.Add(Me.btn10)
        Me.f4.Dock = System.Windows.Forms.DockStyle.Top
        Me.f4.Location = New System.Drawing.Point(3, 239)
        Me.f4.Name = "f4"
        Me.f4.Size = New System.Drawing.Size(633, 112)
        Me.f4.TabIndex = 40
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.Color.Gold
        Me.btn11.Location = New System.Drawing.Point(3, 3)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(205, 50)
        Me.btn11.TabIndex = 16
        Me.btn11.Text = "データの保存／読込"
        Me.btn11.UseVisualStyleBackColor = False
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.Color.Gold
        Me.btn10.Location = New System.Drawing.Point(3, 59)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(205, 50)
        Me.btn10.TabIndex = 23
        Me.btn10.Text = "　　　   大会記録情報の更新                    　　　(上書き／追加)"
        Me.btn10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btn10.UseVisualStyleBackColor = False
        '
        'btn15
        '
        Me.btn15.BackColor = System.Drawing.Color.Gold
        Me.btn15.Location = New System.Drawing.Point(425, 3)
        Me.btn15.Name = "btn15"
        Me.btn15.Size = New System.Drawing.Size(205, 50)
        Me.btn15.TabIndex = 25
        Me.btn15.Text = "Hiballデータの読込"
        Me.btn15.UseVisualStyleBackColor = False
        '
        'btn12
        '
        Me.btn12.BackColor = System.Drawing.Color.Gold
        Me.btn12.Location = New System.Drawing.Point(214, 3)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(205, 50)
        Me.btn12.TabIndex = 26
        Me.btn12.Text = "通算成績情報作成"
        Me.btn12.UseVisualStyleBackColor = False
        '
        'btn101
        '
        Me.btn101.BackColor = System.Drawing.Color.LightYellow
        Me.btn101.Location = New System.Drawing.Point(3, 3)
        Me.btn101.Name = "btn101"
        Me.btn101.Size = New System.Drawing.Size(205, 50)
        Me.btn101.TabIndex = 31
        Me.btn101.Text = "大会準備"
        Me.btn101.UseVisualStyleBackColor = False
        '
        'btn102
        '
        Me.btn102.BackColor = System.Drawing.Color.LightYellow
        Me.btn102.Location = New System.Drawing.Point(3, 59)
        Me.btn102.Name = "btn102"
        Me.btn102.Size = New System.Drawing.Size(205, 50)
        Me.btn102.TabIndex = 32
        Me.btn102.Text = "試合成績"
        Me.btn102.UseVisualStyleBackColor = False
        '
        'btn103
        '
        Me.btn103.BackColor = System.Drawing.Color.LightYellow
        Me.btn103.Location = New System.Drawing.Point(214, 3)
        Me.btn103.Name = "btn103"
        Me.btn103.Size = New System.Drawing.Size(205, 50)
        Me.btn103.TabIndex = 33
        Me.btn103.Text = "報告書作成"
        Me.btn103.UseVisualStyleBackColor = False
        '
        'btn104
        '
        Me.btn104.BackColor = System.Drawing.Color.LightYellow
        Me.btn104.Location = New System.Drawing.Point(425, 3)
        Me.btn104.Name = "btn104"
        Me.btn104.Size = New System.Drawing.Size(205, 50)
        Me.btn104.TabIndex = 34
        Me.btn104.Text = "データ操作"
        Me.btn104.UseVisualStyleBackColor = False
        '
        'f7
        '
        Me.f7.AutoSize = True
        Me.f7.BackColor = System.Drawing.Color.Transparent
        Me.f7.Controls.Add(Me.btn105)
        Me.f7.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.f7.Location = New System.Drawing.Point(3, 357)
        Me.f7.Name = "f7"
        Me.f7.Size = New System.Drawing.Size(211, 56)
        Me.f7.TabIndex = 45
        '
        'btn105
        '
        Me.btn105.BackColor = System.Drawing.Color.LightSkyBlue
        Me.btn105.Location = New System.Drawing.Point(3, 3)
        Me.btn105.Name = "btn105"
        Me.btn105.Size = New System.Drawing.Size(205, 50)
        Me.btn105.TabIndex = 35
        Me.btn105.Text = "windmill"
        Me.btn105.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(-2, 3)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(721, 594)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Visible = False
        Me.PictureBox1.WaitOnLoad = True
        '
        'f6
        '
        Me.f6.AutoSize = True
        Me.f6.BackColor = System.Drawing.Color.Transparent
        Me.f6.Controls.Add(Me.btn101)
        Me.f6.Controls.Add(Me.btn103)
        Me.f6.Controls.Add(Me.btn104)
        Me.f6.Controls.Add(Me.btn102)
        Me.f6.Dock = System.Windows.Forms.DockStyle.Top
        Me.f6.Location = New System.Drawing.Point(3, 419)
        Me.f6.Name = "f6"
        Me.f6.Size = New System.Drawing.Size(633, 112)
        Me.f6.TabIndex = 46
        '
        'ScoreMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(971, 808)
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
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.f10.ResumeLayout(False)
        Me.f10.PerformLayout()
        Me.f1.ResumeLayout(False)
        Me.f2.ResumeLayout(False)
        Me.f3.ResumeLayout(False)
        Me.f4.ResumeLayout(False)
        Me.f7.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.f6.ResumeLayout(False)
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
    Friend WithEvents f10 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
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
    Friend WithEvents btn15 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn12 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn11 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn10 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents f1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents f2 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents f3 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents f4 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents btn101 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn102 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn103 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn104 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn105 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents f7 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents f6 As System.Windows.Forms.FlowLayoutPanel
End Class
