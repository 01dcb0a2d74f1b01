Partial Class ScoreMenu
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ScoreMenu))
        Dim TreeNode1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("大会準備")
        Dim TreeNode2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("大会結果報告書")
        Dim TreeNode3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("試合成績", New System.Windows.Forms.TreeNode() {TreeNode2})
        Dim TreeNode4 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("新記録編集/印刷")
        Dim TreeNode5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("データ操作")
        Dim TreeNode6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("HOME", New System.Windows.Forms.TreeNode() {TreeNode1, TreeNode3, TreeNode4, TreeNode5})
        Me.bgWorker = New System.ComponentModel.BackgroundWorker()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.btnKirikae = New NC.Fx.Windows.Forms.FxButton()
        Me.btn106 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn105 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn104 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn103 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn102 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn101 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.FXPanelKiroku = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxLabel15 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxGroupBox2 = New NC.Fx.Windows.Forms.FxGroupBox()
        Me.btn1004 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox()
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btn1003 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn1007 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn1006 = New NC.Fx.Windows.Forms.FxButton()
        Me.lbl1004 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxGroupBox4 = New NC.Fx.Windows.Forms.FxGroupBox()
        Me.btn1001 = New NC.Fx.Windows.Forms.FxButton()
        Me.PanelDATA = New System.Windows.Forms.Panel()
        Me.FxLabel16 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btn11 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn10 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxPanelTOP = New NC.Fx.Windows.Forms.FxPanel()
        Me.lbl17 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl16 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl15 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl14 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl13 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl12 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl11 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl10 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblshiaisu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblsensyusu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblteamsu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblshinpansu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkaijyosu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkiteiininng = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkiteidasekisu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkiteisiaisu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblTaikaimei = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl09 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.PanelGAME = New System.Windows.Forms.Panel()
        Me.FxLabel13 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btn07 = New NC.Fx.Windows.Forms.FxButton()
        Me.pnlResult = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxLabel14 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btnSBR015 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnSBR003 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxLabel10 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel11 = New NC.Fx.Windows.Forms.FxLabel()
        Me.txnTokyu = New NC.Fx.Windows.Forms.FxNumericBox()
        Me.txnDaseki = New NC.Fx.Windows.Forms.FxNumericBox()
        Me.txnShiai = New NC.Fx.Windows.Forms.FxNumericBox()
        Me.FxLabel7 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel8 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel9 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel6 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel5 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblDaseki = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblTokyu = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel4 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblShiai = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel12 = New NC.Fx.Windows.Forms.FxLabel()
        Me.PanelREADY = New System.Windows.Forms.Panel()
        Me.FxLabel3 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn14 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton()
        Me.ofd01 = New System.Windows.Forms.OpenFileDialog()
        Me.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.FXPanelKiroku.SuspendLayout()
        Me.FxGroupBox2.SuspendLayout()
        Me.FxGroupBox1.SuspendLayout()
        Me.FxGroupBox4.SuspendLayout()
        Me.PanelDATA.SuspendLayout()
        Me.FxPanelTOP.SuspendLayout()
        Me.PanelGAME.SuspendLayout()
        Me.pnlResult.SuspendLayout()
        Me.PanelREADY.SuspendLayout()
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
        Me.Panel1.Size = New System.Drawing.Size(938, 907)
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
        Me.SplitContainer2.Panel1.BackColor = System.Drawing.Color.White
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnKirikae)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn106)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn105)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn104)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn103)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn102)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btn101)
        Me.SplitContainer2.Panel1.Controls.Add(Me.btnClose)
        Me.SplitContainer2.Panel1.Controls.Add(Me.DateTimePicker2)
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel2)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.BackColor = System.Drawing.SystemColors.Window
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer1)
        Me.SplitContainer2.Size = New System.Drawing.Size(934, 903)
        Me.SplitContainer2.SplitterDistance = 111
        Me.SplitContainer2.TabIndex = 4
        '
        'btnKirikae
        '
        Me.btnKirikae.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnKirikae.BackColor = System.Drawing.Color.Transparent
        Me.btnKirikae.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btnKirikae.ForeColor = System.Drawing.Color.Black
        Me.btnKirikae.Location = New System.Drawing.Point(768, 59)
        Me.btnKirikae.Name = "btnKirikae"
        Me.btnKirikae.Size = New System.Drawing.Size(76, 44)
        Me.btnKirikae.TabIndex = 7
        Me.btnKirikae.Text = "表示切替" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F11)"
        Me.btnKirikae.UseVisualStyleBackColor = False
        '
        'btn106
        '
        Me.btn106.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn106.BackColor = System.Drawing.Color.LightBlue
        Me.btn106.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btn106.ForeColor = System.Drawing.Color.Black
        Me.btn106.Location = New System.Drawing.Point(588, 59)
        Me.btn106.Name = "btn106"
        Me.btn106.Size = New System.Drawing.Size(78, 44)
        Me.btn106.TabIndex = 5
        Me.btn106.Text = "新記録" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F5)"
        Me.btn106.UseVisualStyleBackColor = False
        '
        'btn105
        '
        Me.btn105.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn105.BackColor = System.Drawing.Color.FloralWhite
        Me.btn105.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btn105.ForeColor = System.Drawing.Color.Black
        Me.btn105.Location = New System.Drawing.Point(240, 59)
        Me.btn105.Name = "btn105"
        Me.btn105.Size = New System.Drawing.Size(78, 44)
        Me.btn105.TabIndex = 1
        Me.btn105.Text = "HOME" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F1)"
        Me.btn105.UseVisualStyleBackColor = False
        '
        'btn104
        '
        Me.btn104.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn104.BackColor = System.Drawing.Color.Honeydew
        Me.btn104.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btn104.ForeColor = System.Drawing.Color.Black
        Me.btn104.Location = New System.Drawing.Point(672, 59)
        Me.btn104.Name = "btn104"
        Me.btn104.Size = New System.Drawing.Size(78, 44)
        Me.btn104.TabIndex = 6
        Me.btn104.Text = "データ" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "操作(F6)"
        Me.btn104.UseVisualStyleBackColor = False
        '
        'btn103
        '
        Me.btn103.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn103.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.btn103.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btn103.ForeColor = System.Drawing.Color.Black
        Me.btn103.Location = New System.Drawing.Point(492, 59)
        Me.btn103.Name = "btn103"
        Me.btn103.Size = New System.Drawing.Size(90, 44)
        Me.btn103.TabIndex = 4
        Me.btn103.Text = "大会結果" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "報告書(F4)"
        Me.btn103.UseVisualStyleBackColor = False
        '
        'btn102
        '
        Me.btn102.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn102.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.btn102.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btn102.ForeColor = System.Drawing.Color.Black
        Me.btn102.Location = New System.Drawing.Point(408, 59)
        Me.btn102.Name = "btn102"
        Me.btn102.Size = New System.Drawing.Size(78, 44)
        Me.btn102.TabIndex = 3
        Me.btn102.Text = "試合成績" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F3)"
        Me.btn102.UseVisualStyleBackColor = False
        '
        'btn101
        '
        Me.btn101.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn101.BackColor = System.Drawing.Color.LavenderBlush
        Me.btn101.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btn101.ForeColor = System.Drawing.Color.Black
        Me.btn101.Location = New System.Drawing.Point(324, 59)
        Me.btn101.Name = "btn101"
        Me.btn101.Size = New System.Drawing.Size(78, 44)
        Me.btn101.TabIndex = 2
        Me.btn101.Text = "大会準備" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F2)"
        Me.btn101.UseVisualStyleBackColor = False
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.BackColor = System.Drawing.Color.Transparent
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.25!)
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(848, 59)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(76, 44)
        Me.btnClose.TabIndex = 8
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = False
        '
        'DateTimePicker2
        '
        Me.DateTimePicker2.Location = New System.Drawing.Point(287, 578)
        Me.DateTimePicker2.Name = "DateTimePicker2"
        Me.DateTimePicker2.Size = New System.Drawing.Size(8, 19)
        Me.DateTimePicker2.TabIndex = 6
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(934, 111)
        Me.Panel2.TabIndex = 39
        '
        'PictureBox2
        '
        Me.PictureBox2.Dock = System.Windows.Forms.DockStyle.Left
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.InitialImage = Nothing
        Me.PictureBox2.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(215, 111)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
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
        Me.SplitContainer1.Panel2.BackColor = System.Drawing.Color.White
        Me.SplitContainer1.Panel2.Controls.Add(Me.FXPanelKiroku)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelDATA)
        Me.SplitContainer1.Panel2.Controls.Add(Me.FxPanelTOP)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelGAME)
        Me.SplitContainer1.Panel2.Controls.Add(Me.pnlResult)
        Me.SplitContainer1.Panel2.Controls.Add(Me.PanelREADY)
        Me.SplitContainer1.Size = New System.Drawing.Size(934, 788)
        Me.SplitContainer1.SplitterDistance = 237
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
        Me.TreeView1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TreeView1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TreeView1.Indent = 35
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        TreeNode1.ForeColor = System.Drawing.Color.Black
        TreeNode1.Name = "大会準備"
        TreeNode1.Tag = "taikai"
        TreeNode1.Text = "大会準備"
        TreeNode2.ForeColor = System.Drawing.Color.Black
        TreeNode2.Name = "大会結果報告書"
        TreeNode2.Tag = "hokokusho"
        TreeNode2.Text = "大会結果報告書"
        TreeNode3.ForeColor = System.Drawing.Color.Black
        TreeNode3.Name = "試合成績"
        TreeNode3.Tag = "siai"
        TreeNode3.Text = "試合成績"
        TreeNode4.ForeColor = System.Drawing.Color.Black
        TreeNode4.Name = "新記録編集/印刷"
        TreeNode4.Tag = "SINKIROKU"
        TreeNode4.Text = "新記録編集/印刷"
        TreeNode5.ForeColor = System.Drawing.Color.Black
        TreeNode5.Name = "データ操作"
        TreeNode5.Tag = "data"
        TreeNode5.Text = "データ操作"
        TreeNode6.ForeColor = System.Drawing.Color.Black
        TreeNode6.Name = "windmill"
        TreeNode6.Tag = "windmill"
        TreeNode6.Text = "HOME"
        Me.TreeView1.Nodes.AddRange(New System.Windows.Forms.TreeNode() {TreeNode6})
        Me.TreeView1.Size = New System.Drawing.Size(233, 784)
        Me.TreeView1.TabIndex = 0
        '
        'FXPanelKiroku
        '
        Me.FXPanelKiroku.AutoScroll = True
        Me.FXPanelKiroku.BackColor = System.Drawing.Color.LightBlue
        Me.FXPanelKiroku.Controls.Add(Me.FxLabel15)
        Me.FXPanelKiroku.Controls.Add(Me.FxGroupBox2)
        Me.FXPanelKiroku.Controls.Add(Me.FxGroupBox1)
        Me.FXPanelKiroku.Controls.Add(Me.FxGroupBox4)
        Me.FXPanelKiroku.Location = New System.Drawing.Point(0, 744)
        Me.FXPanelKiroku.Name = "FXPanelKiroku"
        Me.FXPanelKiroku.Size = New System.Drawing.Size(691, 390)
        Me.FXPanelKiroku.TabIndex = 20
        '
        'FxLabel15
        '
        Me.FxLabel15.BackColor = System.Drawing.Color.Transparent
        Me.FxLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel15.ForeColor = System.Drawing.Color.Black
        Me.FxLabel15.ItemHeadline = True
        Me.FxLabel15.Location = New System.Drawing.Point(1, 1)
        Me.FxLabel15.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel15.Name = "FxLabel15"
        Me.FxLabel15.Size = New System.Drawing.Size(134, 32)
        Me.FxLabel15.TabIndex = 56
        Me.FxLabel15.Text = "【　新記録　】"
        Me.FxLabel15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel15.UseMnemonic = False
        '
        'FxGroupBox2
        '
        Me.FxGroupBox2.BackColor = System.Drawing.Color.LightBlue
        Me.FxGroupBox2.Controls.Add(Me.btn1004)
        Me.FxGroupBox2.ForeColor = System.Drawing.Color.Black
        Me.FxGroupBox2.Location = New System.Drawing.Point(311, 45)
        Me.FxGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox2.Name = "FxGroupBox2"
        Me.FxGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox2.Size = New System.Drawing.Size(292, 88)
        Me.FxGroupBox2.TabIndex = 2
        Me.FxGroupBox2.TabStop = False
        Me.FxGroupBox2.Text = "記録新"
        '
        'btn1004
        '
        Me.btn1004.BackColor = System.Drawing.Color.Transparent
        Me.btn1004.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btn1004.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn1004.Location = New System.Drawing.Point(22, 32)
        Me.btn1004.Name = "btn1004"
        Me.btn1004.Size = New System.Drawing.Size(221, 45)
        Me.btn1004.TabIndex = 2
        Me.btn1004.Text = "新記録の編集"
        Me.btn1004.UseVisualStyleBackColor = False
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.BackColor = System.Drawing.Color.LightBlue
        Me.FxGroupBox1.Controls.Add(Me.FxLabel2)
        Me.FxGroupBox1.Controls.Add(Me.btn1003)
        Me.FxGroupBox1.Controls.Add(Me.btn1007)
        Me.FxGroupBox1.Controls.Add(Me.btn1006)
        Me.FxGroupBox1.Controls.Add(Me.lbl1004)
        Me.FxGroupBox1.ForeColor = System.Drawing.Color.Black
        Me.FxGroupBox1.Location = New System.Drawing.Point(11, 150)
        Me.FxGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox1.Size = New System.Drawing.Size(643, 223)
        Me.FxGroupBox1.TabIndex = 3
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "記録の読込/記録今回から記録新を作成"
        '
        'FxLabel2
        '
        Me.FxLabel2.AutoSize = True
        Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(9, 28)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(245, 14)
        Me.FxLabel2.TabIndex = 2
        Me.FxLabel2.Text = "読込むファイルを選択してください。"
        Me.FxLabel2.UseMnemonic = False
        '
        'btn1003
        '
        Me.btn1003.BackColor = System.Drawing.Color.Transparent
        Me.btn1003.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btn1003.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn1003.Location = New System.Drawing.Point(12, 141)
        Me.btn1003.Name = "btn1003"
        Me.btn1003.Size = New System.Drawing.Size(221, 45)
        Me.btn1003.TabIndex = 5
        Me.btn1003.Text = "記録更新"
        Me.btn1003.UseVisualStyleBackColor = False
        '
        'btn1007
        '
        Me.btn1007.BackColor = System.Drawing.Color.Transparent
        Me.btn1007.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btn1007.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn1007.Location = New System.Drawing.Point(12, 109)
        Me.btn1007.Name = "btn1007"
        Me.btn1007.Size = New System.Drawing.Size(133, 26)
        Me.btn1007.TabIndex = 4
        Me.btn1007.Text = "読込実行"
        Me.btn1007.UseVisualStyleBackColor = False
        '
        'btn1006
        '
        Me.btn1006.BackColor = System.Drawing.Color.Transparent
        Me.btn1006.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn1006.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn1006.Location = New System.Drawing.Point(12, 45)
        Me.btn1006.Name = "btn1006"
        Me.btn1006.Size = New System.Drawing.Size(201, 26)
        Me.btn1006.TabIndex = 3
        Me.btn1006.Text = "読込元ファイル選択"
        Me.btn1006.UseVisualStyleBackColor = False
        '
        'lbl1004
        '
        Me.lbl1004.BackColor = System.Drawing.Color.White
        Me.lbl1004.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl1004.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl1004.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1004.Location = New System.Drawing.Point(12, 74)
        Me.lbl1004.Name = "lbl1004"
        Me.lbl1004.Size = New System.Drawing.Size(619, 22)
        Me.lbl1004.TabIndex = 4
        Me.lbl1004.UseMnemonic = False
        '
        'FxGroupBox4
        '
        Me.FxGroupBox4.BackColor = System.Drawing.Color.LightBlue
        Me.FxGroupBox4.Controls.Add(Me.btn1001)
        Me.FxGroupBox4.ForeColor = System.Drawing.Color.Black
        Me.FxGroupBox4.Location = New System.Drawing.Point(11, 45)
        Me.FxGroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox4.Name = "FxGroupBox4"
        Me.FxGroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox4.Size = New System.Drawing.Size(292, 88)
        Me.FxGroupBox4.TabIndex = 1
        Me.FxGroupBox4.TabStop = False
        Me.FxGroupBox4.Text = "記録今回"
        '
        'btn1001
        '
        Me.btn1001.BackColor = System.Drawing.Color.Transparent
        Me.btn1001.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btn1001.ForeColor = System.Drawing.SystemColors.ControlText
        Me.btn1001.Location = New System.Drawing.Point(22, 32)
        Me.btn1001.Name = "btn1001"
        Me.btn1001.Size = New System.Drawing.Size(221, 45)
        Me.btn1001.TabIndex = 1
        Me.btn1001.Text = "今回の記録編集"
        Me.btn1001.UseVisualStyleBackColor = False
        '
        'PanelDATA
        '
        Me.PanelDATA.BackColor = System.Drawing.Color.Honeydew
        Me.PanelDATA.Controls.Add(Me.FxLabel16)
        Me.PanelDATA.Controls.Add(Me.btn11)
        Me.PanelDATA.Controls.Add(Me.btn10)
        Me.PanelDATA.Location = New System.Drawing.Point(0, 1212)
        Me.PanelDATA.Name = "PanelDATA"
        Me.PanelDATA.Size = New System.Drawing.Size(654, 89)
        Me.PanelDATA.TabIndex = 39
        '
        'FxLabel16
        '
        Me.FxLabel16.BackColor = System.Drawing.Color.Transparent
        Me.FxLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel16.ForeColor = System.Drawing.Color.Black
        Me.FxLabel16.ItemHeadline = True
        Me.FxLabel16.Location = New System.Drawing.Point(1, 1)
        Me.FxLabel16.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel16.Name = "FxLabel16"
        Me.FxLabel16.Size = New System.Drawing.Size(250, 32)
        Me.FxLabel16.TabIndex = 58
        Me.FxLabel16.Text = "【　データ操作　】"
        Me.FxLabel16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel16.UseMnemonic = False
        '
        'btn11
        '
        Me.btn11.BackColor = System.Drawing.Color.Transparent
        Me.btn11.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn11.ForeColor = System.Drawing.Color.Black
        Me.btn11.Location = New System.Drawing.Point(36, 45)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(221, 45)
        Me.btn11.TabIndex = 22
        Me.btn11.Text = "データの保存／読込"
        Me.btn11.UseVisualStyleBackColor = False
        '
        'btn10
        '
        Me.btn10.BackColor = System.Drawing.Color.Transparent
        Me.btn10.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn10.ForeColor = System.Drawing.Color.Black
        Me.btn10.Location = New System.Drawing.Point(335, 45)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(221, 45)
        Me.btn10.TabIndex = 23
        Me.btn10.Text = "大会記録情報の更新" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(上書き/追加)"
        Me.btn10.UseVisualStyleBackColor = False
        '
        'FxPanelTOP
        '
        Me.FxPanelTOP.AutoScroll = True
        Me.FxPanelTOP.AutoSize = True
        Me.FxPanelTOP.BackColor = System.Drawing.Color.White
        Me.FxPanelTOP.Controls.Add(Me.lbl17)
        Me.FxPanelTOP.Controls.Add(Me.lbl16)
        Me.FxPanelTOP.Controls.Add(Me.lbl15)
        Me.FxPanelTOP.Controls.Add(Me.lbl14)
        Me.FxPanelTOP.Controls.Add(Me.lbl13)
        Me.FxPanelTOP.Controls.Add(Me.lbl12)
        Me.FxPanelTOP.Controls.Add(Me.lbl11)
        Me.FxPanelTOP.Controls.Add(Me.lbl10)
        Me.FxPanelTOP.Controls.Add(Me.lblshiaisu)
        Me.FxPanelTOP.Controls.Add(Me.lblsensyusu)
        Me.FxPanelTOP.Controls.Add(Me.lblteamsu)
        Me.FxPanelTOP.Controls.Add(Me.lblshinpansu)
        Me.FxPanelTOP.Controls.Add(Me.lblkaijyosu)
        Me.FxPanelTOP.Controls.Add(Me.lblkiteiininng)
        Me.FxPanelTOP.Controls.Add(Me.lblkiteidasekisu)
        Me.FxPanelTOP.Controls.Add(Me.lblkiteisiaisu)
        Me.FxPanelTOP.Controls.Add(Me.lblTaikaimei)
        Me.FxPanelTOP.Controls.Add(Me.lbl08)
        Me.FxPanelTOP.Controls.Add(Me.lbl09)
        Me.FxPanelTOP.Controls.Add(Me.lbl07)
        Me.FxPanelTOP.Controls.Add(Me.lbl06)
        Me.FxPanelTOP.Controls.Add(Me.lbl05)
        Me.FxPanelTOP.Controls.Add(Me.lbl04)
        Me.FxPanelTOP.Controls.Add(Me.lbl03)
        Me.FxPanelTOP.Controls.Add(Me.lbl02)
        Me.FxPanelTOP.Controls.Add(Me.lbl01)
        Me.FxPanelTOP.Location = New System.Drawing.Point(0, 0)
        Me.FxPanelTOP.Name = "FxPanelTOP"
        Me.FxPanelTOP.Size = New System.Drawing.Size(728, 246)
        Me.FxPanelTOP.TabIndex = 38
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.Transparent
        Me.lbl17.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.Black
        Me.lbl17.ItemHeadline = True
        Me.lbl17.Location = New System.Drawing.Point(243, 205)
        Me.lbl17.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(90, 32)
        Me.lbl17.TabIndex = 54
        Me.lbl17.Text = "試合"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl17.UseMnemonic = False
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.Transparent
        Me.lbl16.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.Black
        Me.lbl16.ItemHeadline = True
        Me.lbl16.Location = New System.Drawing.Point(634, 205)
        Me.lbl16.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(90, 32)
        Me.lbl16.TabIndex = 53
        Me.lbl16.Text = "人"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl16.UseMnemonic = False
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.Transparent
        Me.lbl15.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.Black
        Me.lbl15.ItemHeadline = True
        Me.lbl15.Location = New System.Drawing.Point(634, 159)
        Me.lbl15.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(90, 32)
        Me.lbl15.TabIndex = 52
        Me.lbl15.Text = "チーム"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl15.UseMnemonic = False
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.Transparent
        Me.lbl14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.Black
        Me.lbl14.ItemHeadline = True
        Me.lbl14.Location = New System.Drawing.Point(634, 113)
        Me.lbl14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(90, 32)
        Me.lbl14.TabIndex = 51
        Me.lbl14.Text = "人"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl14.UseMnemonic = False
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.Transparent
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.Black
        Me.lbl13.ItemHeadline = True
        Me.lbl13.Location = New System.Drawing.Point(634, 67)
        Me.lbl13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(90, 32)
        Me.lbl13.TabIndex = 50
        Me.lbl13.Text = "会場"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl13.UseMnemonic = False
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.Transparent
        Me.lbl12.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.Black
        Me.lbl12.ItemHeadline = True
        Me.lbl12.Location = New System.Drawing.Point(243, 159)
        Me.lbl12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(90, 32)
        Me.lbl12.TabIndex = 49
        Me.lbl12.Text = "回"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl12.UseMnemonic = False
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.Transparent
        Me.lbl11.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.Black
        Me.lbl11.ItemHeadline = True
        Me.lbl11.Location = New System.Drawing.Point(243, 113)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(90, 32)
        Me.lbl11.TabIndex = 48
        Me.lbl11.Text = "打席"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl11.UseMnemonic = False
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.Transparent
        Me.lbl10.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.Black
        Me.lbl10.ItemHeadline = True
        Me.lbl10.Location = New System.Drawing.Point(243, 67)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(90, 32)
        Me.lbl10.TabIndex = 47
        Me.lbl10.Text = "試合"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl10.UseMnemonic = False
        '
        'lblshiaisu
        '
        Me.lblshiaisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblshiaisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblshiaisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblshiaisu.ForeColor = System.Drawing.Color.Blue
        Me.lblshiaisu.ItemHeadline = True
        Me.lblshiaisu.Location = New System.Drawing.Point(179, 205)
        Me.lblshiaisu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblshiaisu.Name = "lblshiaisu"
        Me.lblshiaisu.Size = New System.Drawing.Size(60, 32)
        Me.lblshiaisu.TabIndex = 46
        Me.lblshiaisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblshiaisu.UseMnemonic = False
        '
        'lblsensyusu
        '
        Me.lblsensyusu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblsensyusu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsensyusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsensyusu.ForeColor = System.Drawing.Color.Blue
        Me.lblsensyusu.ItemHeadline = True
        Me.lblsensyusu.Location = New System.Drawing.Point(570, 205)
        Me.lblsensyusu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblsensyusu.Name = "lblsensyusu"
        Me.lblsensyusu.Size = New System.Drawing.Size(60, 32)
        Me.lblsensyusu.TabIndex = 45
        Me.lblsensyusu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblsensyusu.UseMnemonic = False
        '
        'lblteamsu
        '
        Me.lblteamsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblteamsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblteamsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblteamsu.ForeColor = System.Drawing.Color.Blue
        Me.lblteamsu.ItemHeadline = True
        Me.lblteamsu.Location = New System.Drawing.Point(570, 159)
        Me.lblteamsu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblteamsu.Name = "lblteamsu"
        Me.lblteamsu.Size = New System.Drawing.Size(60, 32)
        Me.lblteamsu.TabIndex = 44
        Me.lblteamsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblteamsu.UseMnemonic = False
        '
        'lblshinpansu
        '
        Me.lblshinpansu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblshinpansu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblshinpansu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblshinpansu.ForeColor = System.Drawing.Color.Blue
        Me.lblshinpansu.ItemHeadline = True
        Me.lblshinpansu.Location = New System.Drawing.Point(570, 113)
        Me.lblshinpansu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblshinpansu.Name = "lblshinpansu"
        Me.lblshinpansu.Size = New System.Drawing.Size(60, 32)
        Me.lblshinpansu.TabIndex = 43
        Me.lblshinpansu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblshinpansu.UseMnemonic = False
        '
        'lblkaijyosu
        '
        Me.lblkaijyosu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkaijyosu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkaijyosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkaijyosu.ForeColor = System.Drawing.Color.Blue
        Me.lblkaijyosu.ItemHeadline = True
        Me.lblkaijyosu.Location = New System.Drawing.Point(570, 67)
        Me.lblkaijyosu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkaijyosu.Name = "lblkaijyosu"
        Me.lblkaijyosu.Size = New System.Drawing.Size(60, 32)
        Me.lblkaijyosu.TabIndex = 42
        Me.lblkaijyosu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkaijyosu.UseMnemonic = False
        '
        'lblkiteiininng
        '
        Me.lblkiteiininng.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkiteiininng.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkiteiininng.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkiteiininng.ForeColor = System.Drawing.Color.Blue
        Me.lblkiteiininng.ItemHeadline = True
        Me.lblkiteiininng.Location = New System.Drawing.Point(179, 159)
        Me.lblkiteiininng.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkiteiininng.Name = "lblkiteiininng"
        Me.lblkiteiininng.Size = New System.Drawing.Size(60, 32)
        Me.lblkiteiininng.TabIndex = 41
        Me.lblkiteiininng.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkiteiininng.UseMnemonic = False
        '
        'lblkiteidasekisu
        '
        Me.lblkiteidasekisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkiteidasekisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkiteidasekisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkiteidasekisu.ForeColor = System.Drawing.Color.Blue
        Me.lblkiteidasekisu.ItemHeadline = True
        Me.lblkiteidasekisu.Location = New System.Drawing.Point(179, 113)
        Me.lblkiteidasekisu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkiteidasekisu.Name = "lblkiteidasekisu"
        Me.lblkiteidasekisu.Size = New System.Drawing.Size(60, 32)
        Me.lblkiteidasekisu.TabIndex = 40
        Me.lblkiteidasekisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkiteidasekisu.UseMnemonic = False
        '
        'lblkiteisiaisu
        '
        Me.lblkiteisiaisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkiteisiaisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkiteisiaisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkiteisiaisu.ForeColor = System.Drawing.Color.Blue
        Me.lblkiteisiaisu.ItemHeadline = True
        Me.lblkiteisiaisu.Location = New System.Drawing.Point(179, 67)
        Me.lblkiteisiaisu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkiteisiaisu.Name = "lblkiteisiaisu"
        Me.lblkiteisiaisu.Size = New System.Drawing.Size(60, 32)
        Me.lblkiteisiaisu.TabIndex = 39
        Me.lblkiteisiaisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkiteisiaisu.UseMnemonic = False
        '
        'lblTaikaimei
        '
        Me.lblTaikaimei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTaikaimei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTaikaimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaikaimei.ForeColor = System.Drawing.Color.Blue
        Me.lblTaikaimei.ItemHeadline = True
        Me.lblTaikaimei.Location = New System.Drawing.Point(179, 4)
        Me.lblTaikaimei.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblTaikaimei.Name = "lblTaikaimei"
        Me.lblTaikaimei.Size = New System.Drawing.Size(526, 46)
        Me.lblTaikaimei.TabIndex = 38
        Me.lblTaikaimei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTaikaimei.UseMnemonic = False
        '
        'lbl08
        '
        Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.White
        Me.lbl08.ItemHeadline = True
        Me.lbl08.Location = New System.Drawing.Point(396, 205)
        Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(160, 32)
        Me.lbl08.TabIndex = 37
        Me.lbl08.Text = "選手登録"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl08.UseMnemonic = False
        '
        'lbl09
        '
        Me.lbl09.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09.ForeColor = System.Drawing.Color.White
        Me.lbl09.ItemHeadline = True
        Me.lbl09.Location = New System.Drawing.Point(5, 205)
        Me.lbl09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(160, 32)
        Me.lbl09.TabIndex = 36
        Me.lbl09.Text = "試合情報"
        Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl09.UseMnemonic = False
        '
        'lbl07
        '
        Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.White
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(396, 159)
        Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(160, 32)
        Me.lbl07.TabIndex = 35
        Me.lbl07.Text = "チーム登録"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl07.UseMnemonic = False
        '
        'lbl06
        '
        Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.White
        Me.lbl06.ItemHeadline = True
        Me.lbl06.Location = New System.Drawing.Point(396, 113)
        Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(160, 32)
        Me.lbl06.TabIndex = 34
        Me.lbl06.Text = "審判・記録・放送員"
        Me.lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl06.UseMnemonic = False
        '
        'lbl05
        '
        Me.lbl05.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.White
        Me.lbl05.ItemHeadline = True
        Me.lbl05.Location = New System.Drawing.Point(396, 67)
        Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(160, 32)
        Me.lbl05.TabIndex = 33
        Me.lbl05.Text = "会場登録"
        Me.lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl05.UseMnemonic = False
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(5, 159)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(160, 32)
        Me.lbl04.TabIndex = 32
        Me.lbl04.Text = "規定投球回数"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(5, 113)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(160, 32)
        Me.lbl03.TabIndex = 31
        Me.lbl03.Text = "規定打席数"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(5, 67)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(160, 32)
        Me.lbl02.TabIndex = 30
        Me.lbl02.Text = "規定試合数"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(5, 4)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(160, 32)
        Me.lbl01.TabIndex = 29
        Me.lbl01.Text = "大会名"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'PanelGAME
        '
        Me.PanelGAME.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.PanelGAME.Controls.Add(Me.FxLabel13)
        Me.PanelGAME.Controls.Add(Me.btn07)
        Me.PanelGAME.Location = New System.Drawing.Point(0, 483)
        Me.PanelGAME.Name = "PanelGAME"
        Me.PanelGAME.Size = New System.Drawing.Size(688, 94)
        Me.PanelGAME.TabIndex = 37
        '
        'FxLabel13
        '
        Me.FxLabel13.BackColor = System.Drawing.Color.Transparent
        Me.FxLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel13.ForeColor = System.Drawing.Color.Black
        Me.FxLabel13.ItemHeadline = True
        Me.FxLabel13.Location = New System.Drawing.Point(1, 1)
        Me.FxLabel13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel13.Name = "FxLabel13"
        Me.FxLabel13.Size = New System.Drawing.Size(164, 32)
        Me.FxLabel13.TabIndex = 56
        Me.FxLabel13.Text = "【　試合成績　】"
        Me.FxLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel13.UseMnemonic = False
        '
        'btn07
        '
        Me.btn07.BackColor = System.Drawing.Color.Transparent
        Me.btn07.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn07.ForeColor = System.Drawing.Color.Black
        Me.btn07.Location = New System.Drawing.Point(36, 47)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(221, 45)
        Me.btn07.TabIndex = 15
        Me.btn07.Text = "試合情報の登録･編集"
        Me.btn07.UseVisualStyleBackColor = False
        '
        'pnlResult
        '
        Me.pnlResult.AutoSize = True
        Me.pnlResult.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.pnlResult.Controls.Add(Me.FxLabel14)
        Me.pnlResult.Controls.Add(Me.btnSBR015)
        Me.pnlResult.Controls.Add(Me.btnSBR003)
        Me.pnlResult.Controls.Add(Me.FxLabel10)
        Me.pnlResult.Controls.Add(Me.FxLabel11)
        Me.pnlResult.Controls.Add(Me.txnTokyu)
        Me.pnlResult.Controls.Add(Me.txnDaseki)
        Me.pnlResult.Controls.Add(Me.txnShiai)
        Me.pnlResult.Controls.Add(Me.FxLabel7)
        Me.pnlResult.Controls.Add(Me.FxLabel8)
        Me.pnlResult.Controls.Add(Me.FxLabel9)
        Me.pnlResult.Controls.Add(Me.FxLabel6)
        Me.pnlResult.Controls.Add(Me.FxLabel5)
        Me.pnlResult.Controls.Add(Me.lblDaseki)
        Me.pnlResult.Controls.Add(Me.lblTokyu)
        Me.pnlResult.Controls.Add(Me.FxLabel1)
        Me.pnlResult.Controls.Add(Me.FxLabel4)
        Me.pnlResult.Controls.Add(Me.lblShiai)
        Me.pnlResult.Controls.Add(Me.FxLabel12)
        Me.pnlResult.Location = New System.Drawing.Point(0, 581)
        Me.pnlResult.Name = "pnlResult"
        Me.pnlResult.Size = New System.Drawing.Size(683, 157)
        Me.pnlResult.TabIndex = 34
        '
        'FxLabel14
        '
        Me.FxLabel14.BackColor = System.Drawing.Color.Transparent
        Me.FxLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel14.ForeColor = System.Drawing.Color.Black
        Me.FxLabel14.ItemHeadline = True
        Me.FxLabel14.Location = New System.Drawing.Point(1, 1)
        Me.FxLabel14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel14.Name = "FxLabel14"
        Me.FxLabel14.Size = New System.Drawing.Size(228, 32)
        Me.FxLabel14.TabIndex = 57
        Me.FxLabel14.Text = "【　大会結果報告書　】"
        Me.FxLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel14.UseMnemonic = False
        '
        'btnSBR015
        '
        Me.btnSBR015.BackColor = System.Drawing.Color.Transparent
        Me.btnSBR015.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR015.Location = New System.Drawing.Point(336, 109)
        Me.btnSBR015.Name = "btnSBR015"
        Me.btnSBR015.Size = New System.Drawing.Size(221, 45)
        Me.btnSBR015.TabIndex = 17
        Me.btnSBR015.Text = "打撃・守備・投手" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "記録の印刷"
        Me.btnSBR015.UseVisualStyleBackColor = False
        '
        'btnSBR003
        '
        Me.btnSBR003.BackColor = System.Drawing.Color.Transparent
        Me.btnSBR003.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR003.Location = New System.Drawing.Point(36, 109)
        Me.btnSBR003.Name = "btnSBR003"
        Me.btnSBR003.Size = New System.Drawing.Size(221, 45)
        Me.btnSBR003.TabIndex = 16
        Me.btnSBR003.Text = "大会結果報告書印刷"
        Me.btnSBR003.UseVisualStyleBackColor = False
        '
        'FxLabel10
        '
        Me.FxLabel10.BackColor = System.Drawing.Color.White
        Me.FxLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel10.ItemHeadline = True
        Me.FxLabel10.Location = New System.Drawing.Point(632, 76)
        Me.FxLabel10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel10.Name = "FxLabel10"
        Me.FxLabel10.Size = New System.Drawing.Size(47, 22)
        Me.FxLabel10.TabIndex = 15
        Me.FxLabel10.Tag = ""
        Me.FxLabel10.Text = "回"
        Me.FxLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel10.UseMnemonic = False
        '
        'FxLabel11
        '
        Me.FxLabel11.BackColor = System.Drawing.Color.White
        Me.FxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel11.ItemHeadline = True
        Me.FxLabel11.Location = New System.Drawing.Point(413, 73)
        Me.FxLabel11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel11.Name = "FxLabel11"
        Me.FxLabel11.Size = New System.Drawing.Size(41, 22)
        Me.FxLabel11.TabIndex = 12
        Me.FxLabel11.Tag = ""
        Me.FxLabel11.Text = "打席"
        Me.FxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel11.UseMnemonic = False
        '
        'txnTokyu
        '
        Me.txnTokyu.BackColor = System.Drawing.Color.White
        Me.txnTokyu.DisabledBackColor = System.Drawing.Color.White
        Me.txnTokyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txnTokyu.FormatString = "#,##0"
        Me.txnTokyu.Location = New System.Drawing.Point(592, 75)
        Me.txnTokyu.Name = "txnTokyu"
        Me.txnTokyu.Size = New System.Drawing.Size(36, 22)
        Me.txnTokyu.TabIndex = 14
        '
        'txnDaseki
        '
        Me.txnDaseki.BackColor = System.Drawing.Color.White
        Me.txnDaseki.DisabledBackColor = System.Drawing.Color.White
        Me.txnDaseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txnDaseki.FormatString = "#,##0"
        Me.txnDaseki.Location = New System.Drawing.Point(373, 73)
        Me.txnDaseki.Name = "txnDaseki"
        Me.txnDaseki.Size = New System.Drawing.Size(36, 22)
        Me.txnDaseki.TabIndex = 11
        Me.txnDaseki.Tag = ""
        '
        'txnShiai
        '
        Me.txnShiai.BackColor = System.Drawing.Color.White
        Me.txnShiai.DisabledBackColor = System.Drawing.Color.White
        Me.txnShiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txnShiai.FormatString = "#,##0"
        Me.txnShiai.Location = New System.Drawing.Point(198, 73)
        Me.txnShiai.Name = "txnShiai"
        Me.txnShiai.Size = New System.Drawing.Size(36, 22)
        Me.txnShiai.TabIndex = 9
        '
        'FxLabel7
        '
        Me.FxLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel7.ForeColor = System.Drawing.Color.White
        Me.FxLabel7.ItemHeadline = True
        Me.FxLabel7.Location = New System.Drawing.Point(460, 73)
        Me.FxLabel7.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel7.Name = "FxLabel7"
        Me.FxLabel7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel7.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel7.TabIndex = 13
        Me.FxLabel7.Tag = ""
        Me.FxLabel7.Text = "規定投球回"
        Me.FxLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel7.UseMnemonic = False
        '
        'FxLabel8
        '
        Me.FxLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel8.ForeColor = System.Drawing.Color.White
        Me.FxLabel8.ItemHeadline = True
        Me.FxLabel8.Location = New System.Drawing.Point(241, 73)
        Me.FxLabel8.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel8.Name = "FxLabel8"
        Me.FxLabel8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel8.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel8.TabIndex = 10
        Me.FxLabel8.Tag = ""
        Me.FxLabel8.Text = "規定打席数"
        Me.FxLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel8.UseMnemonic = False
        '
        'FxLabel9
        '
        Me.FxLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel9.ForeColor = System.Drawing.Color.White
        Me.FxLabel9.ItemHeadline = True
        Me.FxLabel9.Location = New System.Drawing.Point(10, 73)
        Me.FxLabel9.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel9.Name = "FxLabel9"
        Me.FxLabel9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel9.Size = New System.Drawing.Size(178, 25)
        Me.FxLabel9.TabIndex = 8
        Me.FxLabel9.Tag = ""
        Me.FxLabel9.Text = "個人記録印刷用試合数"
        Me.FxLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel9.UseMnemonic = False
        '
        'FxLabel6
        '
        Me.FxLabel6.BackColor = System.Drawing.Color.White
        Me.FxLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel6.ItemHeadline = True
        Me.FxLabel6.Location = New System.Drawing.Point(632, 46)
        Me.FxLabel6.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel6.Name = "FxLabel6"
        Me.FxLabel6.Size = New System.Drawing.Size(47, 22)
        Me.FxLabel6.TabIndex = 7
        Me.FxLabel6.Tag = ""
        Me.FxLabel6.Text = "回"
        Me.FxLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel6.UseMnemonic = False
        '
        'FxLabel5
        '
        Me.FxLabel5.BackColor = System.Drawing.Color.White
        Me.FxLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel5.ItemHeadline = True
        Me.FxLabel5.Location = New System.Drawing.Point(413, 46)
        Me.FxLabel5.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel5.Name = "FxLabel5"
        Me.FxLabel5.Size = New System.Drawing.Size(41, 22)
        Me.FxLabel5.TabIndex = 4
        Me.FxLabel5.Tag = ""
        Me.FxLabel5.Text = "打席"
        Me.FxLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel5.UseMnemonic = False
        '
        'lblDaseki
        '
        Me.lblDaseki.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblDaseki.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDaseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaseki.Location = New System.Drawing.Point(373, 46)
        Me.lblDaseki.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblDaseki.Name = "lblDaseki"
        Me.lblDaseki.Size = New System.Drawing.Size(36, 22)
        Me.lblDaseki.TabIndex = 3
        Me.lblDaseki.Tag = ""
        Me.lblDaseki.Text = "XXX"
        Me.lblDaseki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDaseki.UseMnemonic = False
        Me.lblDaseki.Value = "XXX"
        '
        'lblTokyu
        '
        Me.lblTokyu.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblTokyu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTokyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyu.Location = New System.Drawing.Point(592, 46)
        Me.lblTokyu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblTokyu.Name = "lblTokyu"
        Me.lblTokyu.Size = New System.Drawing.Size(36, 22)
        Me.lblTokyu.TabIndex = 6
        Me.lblTokyu.Tag = ""
        Me.lblTokyu.Text = "XXX"
        Me.lblTokyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTokyu.UseMnemonic = False
        Me.lblTokyu.Value = "XXX"
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.White
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(460, 45)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel1.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel1.TabIndex = 5
        Me.FxLabel1.Tag = ""
        Me.FxLabel1.Text = "規定投球回"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel1.UseMnemonic = False
        '
        'FxLabel4
        '
        Me.FxLabel4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel4.ForeColor = System.Drawing.Color.White
        Me.FxLabel4.ItemHeadline = True
        Me.FxLabel4.Location = New System.Drawing.Point(241, 45)
        Me.FxLabel4.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel4.Name = "FxLabel4"
        Me.FxLabel4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel4.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel4.TabIndex = 2
        Me.FxLabel4.Tag = ""
        Me.FxLabel4.Text = "規定打席数"
        Me.FxLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel4.UseMnemonic = False
        '
        'lblShiai
        '
        Me.lblShiai.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblShiai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiai.Location = New System.Drawing.Point(197, 46)
        Me.lblShiai.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblShiai.Name = "lblShiai"
        Me.lblShiai.Size = New System.Drawing.Size(36, 22)
        Me.lblShiai.TabIndex = 1
        Me.lblShiai.Tag = ""
        Me.lblShiai.Text = "XXX"
        Me.lblShiai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblShiai.UseMnemonic = False
        Me.lblShiai.Value = "XXX"
        '
        'FxLabel12
        '
        Me.FxLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel12.ForeColor = System.Drawing.Color.White
        Me.FxLabel12.ItemHeadline = True
        Me.FxLabel12.Location = New System.Drawing.Point(10, 45)
        Me.FxLabel12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel12.Name = "FxLabel12"
        Me.FxLabel12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel12.Size = New System.Drawing.Size(178, 25)
        Me.FxLabel12.TabIndex = 0
        Me.FxLabel12.Tag = ""
        Me.FxLabel12.Text = "規定試合数"
        Me.FxLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel12.UseMnemonic = False
        '
        'PanelREADY
        '
        Me.PanelREADY.BackColor = System.Drawing.Color.LavenderBlush
        Me.PanelREADY.Controls.Add(Me.FxLabel3)
        Me.PanelREADY.Controls.Add(Me.btn02)
        Me.PanelREADY.Controls.Add(Me.btn01)
        Me.PanelREADY.Controls.Add(Me.btn14)
        Me.PanelREADY.Controls.Add(Me.btn06)
        Me.PanelREADY.Controls.Add(Me.btn03)
        Me.PanelREADY.Controls.Add(Me.btn04)
        Me.PanelREADY.Location = New System.Drawing.Point(0, 248)
        Me.PanelREADY.Name = "PanelREADY"
        Me.PanelREADY.Size = New System.Drawing.Size(685, 232)
        Me.PanelREADY.TabIndex = 7
        '
        'FxLabel3
        '
        Me.FxLabel3.BackColor = System.Drawing.Color.Transparent
        Me.FxLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel3.ForeColor = System.Drawing.Color.Black
        Me.FxLabel3.ItemHeadline = True
        Me.FxLabel3.Location = New System.Drawing.Point(1, 1)
        Me.FxLabel3.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel3.Name = "FxLabel3"
        Me.FxLabel3.Size = New System.Drawing.Size(187, 32)
        Me.FxLabel3.TabIndex = 55
        Me.FxLabel3.Text = "【　大会準備　】"
        Me.FxLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel3.UseMnemonic = False
        '
        'btn02
        '
        Me.btn02.BackColor = System.Drawing.Color.Transparent
        Me.btn02.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn02.ForeColor = System.Drawing.Color.Black
        Me.btn02.Location = New System.Drawing.Point(36, 184)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(221, 45)
        Me.btn02.TabIndex = 13
        Me.btn02.Text = "会場の登録"
        Me.btn02.UseVisualStyleBackColor = False
        '
        'btn01
        '
        Me.btn01.BackColor = System.Drawing.Color.Transparent
        Me.btn01.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn01.ForeColor = System.Drawing.Color.Black
        Me.btn01.Location = New System.Drawing.Point(36, 47)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(221, 45)
        Me.btn01.TabIndex = 9
        Me.btn01.Text = "大会名・規定数の登録"
        Me.btn01.UseVisualStyleBackColor = False
        '
        'btn14
        '
        Me.btn14.BackColor = System.Drawing.Color.Transparent
        Me.btn14.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn14.ForeColor = System.Drawing.Color.Black
        Me.btn14.Location = New System.Drawing.Point(336, 47)
        Me.btn14.Name = "btn14"
        Me.btn14.Size = New System.Drawing.Size(221, 45)
        Me.btn14.TabIndex = 10
        Me.btn14.Text = "第ｎ回戦・第ｎ試合の登録"
        Me.btn14.UseVisualStyleBackColor = False
        '
        'btn06
        '
        Me.btn06.BackColor = System.Drawing.Color.Transparent
        Me.btn06.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn06.ForeColor = System.Drawing.Color.Black
        Me.btn06.Location = New System.Drawing.Point(36, 115)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(221, 45)
        Me.btn06.TabIndex = 11
        Me.btn06.Text = "都道府県・市区町村の登録"
        Me.btn06.UseVisualStyleBackColor = False
        '
        'btn03
        '
        Me.btn03.BackColor = System.Drawing.Color.Transparent
        Me.btn03.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn03.ForeColor = System.Drawing.Color.Black
        Me.btn03.Location = New System.Drawing.Point(336, 184)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(221, 45)
        Me.btn03.TabIndex = 14
        Me.btn03.Text = "審判・記録・放送員の登録"
        Me.btn03.UseVisualStyleBackColor = False
        '
        'btn04
        '
        Me.btn04.BackColor = System.Drawing.Color.Transparent
        Me.btn04.Font = New System.Drawing.Font("MS UI Gothic", 10.0!)
        Me.btn04.ForeColor = System.Drawing.Color.Black
        Me.btn04.Location = New System.Drawing.Point(336, 115)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(221, 45)
        Me.btn04.TabIndex = 12
        Me.btn04.Text = "チーム・選手の登録"
        Me.btn04.UseVisualStyleBackColor = False
        '
        'ScoreMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(938, 955)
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
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.Panel2.PerformLayout()
        Me.SplitContainer1.ResumeLayout(False)
        Me.FXPanelKiroku.ResumeLayout(False)
        Me.FxGroupBox2.ResumeLayout(False)
        Me.FxGroupBox1.ResumeLayout(False)
        Me.FxGroupBox1.PerformLayout()
        Me.FxGroupBox4.ResumeLayout(False)
        Me.PanelDATA.ResumeLayout(False)
        Me.FxPanelTOP.ResumeLayout(False)
        Me.PanelGAME.ResumeLayout(False)
        Me.pnlResult.ResumeLayout(False)
        Me.pnlResult.PerformLayout()
        Me.PanelREADY.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
