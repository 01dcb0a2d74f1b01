<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBR003
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl
        Dim MappingCell1, MappingCell6, MappingCell7, MappingCell8, MappingCell9, MappingCell10, MappingCell11, MappingCell12, MappingCell13, MappingCell14, MappingCell15, MappingCell16, MappingCell17, MappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        MappingCell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell6 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell7 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell8 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell9 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell10 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell11 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell12 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell13 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell14 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell15 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell16 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell17 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        MappingCell18 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        FxBodyControl1 = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxGroupBox2 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.FxGroupBox4 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rdo02 = New System.Windows.Forms.RadioButton
        Me.rdo01 = New System.Windows.Forms.RadioButton
        Me.chkSBR009_05 = New NC.Fx.Windows.Forms.FxCheckBox
        Me.chkSBR009_03 = New NC.Fx.Windows.Forms.FxCheckBox
        Me.chkSBR009_04 = New NC.Fx.Windows.Forms.FxCheckBox
        Me.chkSBR009_02 = New NC.Fx.Windows.Forms.FxCheckBox
        Me.chkSBR009_01 = New NC.Fx.Windows.Forms.FxCheckBox
        Me.btnSBR009 = New NC.Fx.Windows.Forms.FxButton
        Me.lblSBR009 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rdo06 = New System.Windows.Forms.RadioButton
        Me.rdo05 = New System.Windows.Forms.RadioButton
        Me.cmbDaihyo4 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmbDaihyo3 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmbDaihyo2 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmbDaihyo1 = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxLabel4 = New NC.Fx.Windows.Forms.FxLabel
        Me.lblSBR012 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbThird02 = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxButton2 = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel5 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbThird01 = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxButton1 = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel3 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbSecond = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxLabel10 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxButton4 = New NC.Fx.Windows.Forms.FxButton
        Me.cmbFirst = New NC.Fx.Windows.Forms.FxComboBox
        Me.lblSBR011 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxButton3 = New NC.Fx.Windows.Forms.FxButton
        Me.FxGroupBox3 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.btnSBR009_042 = New NC.Fx.Windows.Forms.FxButton
        Me.lblSBR0042 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnSBR009_041 = New NC.Fx.Windows.Forms.FxButton
        Me.lblSBR0041 = New NC.Fx.Windows.Forms.FxLabel
        Me.chkRenrakusaki = New NC.Fx.Windows.Forms.FxCheckBox
        Me.txtKiteiIninng = New NC.Fx.Windows.Forms.FxTextBox
        Me.btnALL = New NC.Fx.Windows.Forms.FxButton
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.txt02 = New NC.Fx.Windows.Forms.FxNumericBox
        Me.txt01 = New NC.Fx.Windows.Forms.FxNumericBox
        Me.FxLabel7 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel6 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnSBR009_04 = New NC.Fx.Windows.Forms.FxButton
        Me.lblSBR004 = New NC.Fx.Windows.Forms.FxLabel
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.Cmb001 = New NC.Fx.Windows.Forms.FxComboBox
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.FxGroupBox2.SuspendLayout()
        Me.FxGroupBox4.SuspendLayout()
        Me.FxGroupBox1.SuspendLayout()
        Me.FxGroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Size = New System.Drawing.Size(100, 22)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(100, 22)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(100, 22)
        '
        'txtMyteam
        '
        Me.txtMyteam.Size = New System.Drawing.Size(100, 22)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Size = New System.Drawing.Size(100, 22)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Size = New System.Drawing.Size(100, 22)
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(12, 11, 12, 11)
        Me.pnl01.Size = New System.Drawing.Size(1152, 638)
        Me.pnl01.TabIndex = 0
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.pnl05)
        Me.pnl03.Location = New System.Drawing.Point(16, 594)
        Me.pnl03.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(1070, 29)
        Me.pnl03.TabIndex = 1
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btnClose)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl05.Location = New System.Drawing.Point(525, 0)
        Me.pnl05.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(545, 29)
        Me.pnl05.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnClose.Location = New System.Drawing.Point(441, 0)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 29)
        Me.btnClose.TabIndex = 0
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.FxGroupBox2)
        Me.pnl02.Location = New System.Drawing.Point(11, 11)
        Me.pnl02.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(1123, 579)
        Me.pnl02.TabIndex = 0
        '
        'FxGroupBox2
        '
        Me.FxGroupBox2.BackColor = System.Drawing.Color.FloralWhite
        Me.FxGroupBox2.Controls.Add(Me.FxGroupBox4)
        Me.FxGroupBox2.Controls.Add(Me.FxGroupBox1)
        Me.FxGroupBox2.Controls.Add(Me.FxGroupBox3)
        Me.FxGroupBox2.Location = New System.Drawing.Point(-2, -7)
        Me.FxGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox2.Name = "FxGroupBox2"
        Me.FxGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox2.Size = New System.Drawing.Size(1123, 601)
        Me.FxGroupBox2.TabIndex = 1
        Me.FxGroupBox2.TabStop = False
        '
        'FxGroupBox4
        '
        Me.FxGroupBox4.BackColor = System.Drawing.Color.Transparent
        Me.FxGroupBox4.Controls.Add(Me.rdo02)
        Me.FxGroupBox4.Controls.Add(Me.rdo01)
        Me.FxGroupBox4.Controls.Add(Me.chkSBR009_05)
        Me.FxGroupBox4.Controls.Add(Me.chkSBR009_03)
        Me.FxGroupBox4.Controls.Add(Me.chkSBR009_04)
        Me.FxGroupBox4.Controls.Add(Me.chkSBR009_02)
        Me.FxGroupBox4.Controls.Add(Me.chkSBR009_01)
        Me.FxGroupBox4.Controls.Add(Me.btnSBR009)
        Me.FxGroupBox4.Controls.Add(Me.lblSBR009)
        Me.FxGroupBox4.Location = New System.Drawing.Point(5, 23)
        Me.FxGroupBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox4.Name = "FxGroupBox4"
        Me.FxGroupBox4.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox4.Size = New System.Drawing.Size(671, 128)
        Me.FxGroupBox4.TabIndex = 1
        Me.FxGroupBox4.TabStop = False
        Me.FxGroupBox4.Text = "記録１号 報告書類選択"
        '
        'rdo02
        '
        Me.rdo02.AutoSize = True
        Me.rdo02.Location = New System.Drawing.Point(180, 81)
        Me.rdo02.Name = "rdo02"
        Me.rdo02.Size = New System.Drawing.Size(73, 19)
        Me.rdo02.TabIndex = 6
        Me.rdo02.Text = "全試合"
        Me.rdo02.UseVisualStyleBackColor = True
        '
        'rdo01
        '
        Me.rdo01.AutoSize = True
        Me.rdo01.Checked = True
        Me.rdo01.Location = New System.Drawing.Point(50, 81)
        Me.rdo01.Name = "rdo01"
        Me.rdo01.Size = New System.Drawing.Size(121, 19)
        Me.rdo01.TabIndex = 5
        Me.rdo01.TabStop = True
        Me.rdo01.Text = "準決勝・決勝"
        Me.rdo01.UseVisualStyleBackColor = True
        '
        'chkSBR009_05
        '
        Me.chkSBR009_05.AutoSize = True
        Me.chkSBR009_05.DefaultValue = "5"
        Me.chkSBR009_05.Location = New System.Drawing.Point(7, 56)
        Me.chkSBR009_05.Name = "chkSBR009_05"
        Me.chkSBR009_05.Size = New System.Drawing.Size(170, 19)
        Me.chkSBR009_05.TabIndex = 4
        Me.chkSBR009_05.Text = "スコアカードの写し"
        Me.chkSBR009_05.UseVisualStyleBackColor = True
        '
        'chkSBR009_03
        '
        Me.chkSBR009_03.AutoSize = True
        Me.chkSBR009_03.DefaultValue = "3"
        Me.chkSBR009_03.Location = New System.Drawing.Point(339, 21)
        Me.chkSBR009_03.Name = "chkSBR009_03"
        Me.chkSBR009_03.Size = New System.Drawing.Size(106, 19)
        Me.chkSBR009_03.TabIndex = 2
        Me.chkSBR009_03.Text = "投手の記録"
        Me.chkSBR009_03.UseVisualStyleBackColor = True
        '
        'chkSBR009_04
        '
        Me.chkSBR009_04.AutoSize = True
        Me.chkSBR009_04.DefaultValue = "4"
        Me.chkSBR009_04.Location = New System.Drawing.Point(474, 21)
        Me.chkSBR009_04.Name = "chkSBR009_04"
        Me.chkSBR009_04.Size = New System.Drawing.Size(154, 19)
        Me.chkSBR009_04.TabIndex = 3
        Me.chkSBR009_04.Text = "打撃・守備の記録"
        Me.chkSBR009_04.UseVisualStyleBackColor = True
        '
        'chkSBR009_02
        '
        Me.chkSBR009_02.AutoSize = True
        Me.chkSBR009_02.DefaultValue = "2"
        Me.chkSBR009_02.Location = New System.Drawing.Point(222, 21)
        Me.chkSBR009_02.Name = "chkSBR009_02"
        Me.chkSBR009_02.Size = New System.Drawing.Size(90, 19)
        Me.chkSBR009_02.TabIndex = 1
        Me.chkSBR009_02.Text = "試合結果"
        Me.chkSBR009_02.UseVisualStyleBackColor = True
        '
        'chkSBR009_01
        '
        Me.chkSBR009_01.AutoSize = True
        Me.chkSBR009_01.DefaultValue = "1"
        Me.chkSBR009_01.Location = New System.Drawing.Point(7, 21)
        Me.chkSBR009_01.Name = "chkSBR009_01"
        Me.chkSBR009_01.Size = New System.Drawing.Size(186, 19)
        Me.chkSBR009_01.TabIndex = 0
        Me.chkSBR009_01.Text = "組合せ・立ち上がり表"
        Me.chkSBR009_01.UseVisualStyleBackColor = True
        '
        'btnSBR009
        '
        Me.btnSBR009.Location = New System.Drawing.Point(310, 90)
        Me.btnSBR009.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSBR009.Name = "btnSBR009"
        Me.btnSBR009.Size = New System.Drawing.Size(207, 29)
        Me.btnSBR009.TabIndex = 7
        Me.btnSBR009.Text = "記録１号印刷"
        Me.btnSBR009.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSBR009.UseVisualStyleBackColor = True
        '
        'lblSBR009
        '
        Me.lblSBR009.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSBR009.Location = New System.Drawing.Point(525, 90)
        Me.lblSBR009.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSBR009.Name = "lblSBR009"
        Me.lblSBR009.Size = New System.Drawing.Size(133, 29)
        Me.lblSBR009.TabIndex = 8
        Me.lblSBR009.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSBR009.UseMnemonic = False
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.FxGroupBox1.Controls.Add(Me.rdo06)
        Me.FxGroupBox1.Controls.Add(Me.rdo05)
        Me.FxGroupBox1.Controls.Add(Me.cmbDaihyo4)
        Me.FxGroupBox1.Controls.Add(Me.cmbDaihyo3)
        Me.FxGroupBox1.Controls.Add(Me.cmbDaihyo2)
        Me.FxGroupBox1.Controls.Add(Me.cmbDaihyo1)
        Me.FxGroupBox1.Controls.Add(Me.FxLabel4)
        Me.FxGroupBox1.Controls.Add(Me.lblSBR012)
        Me.FxGroupBox1.Controls.Add(Me.cmbThird02)
        Me.FxGroupBox1.Controls.Add(Me.FxButton2)
        Me.FxGroupBox1.Controls.Add(Me.FxLabel5)
        Me.FxGroupBox1.Controls.Add(Me.cmbThird01)
        Me.FxGroupBox1.Controls.Add(Me.FxButton1)
        Me.FxGroupBox1.Controls.Add(Me.FxLabel3)
        Me.FxGroupBox1.Controls.Add(Me.cmbSecond)
        Me.FxGroupBox1.Controls.Add(Me.FxLabel10)
        Me.FxGroupBox1.Controls.Add(Me.FxLabel2)
        Me.FxGroupBox1.Controls.Add(Me.FxButton4)
        Me.FxGroupBox1.Controls.Add(Me.cmbFirst)
        Me.FxGroupBox1.Controls.Add(Me.lblSBR011)
        Me.FxGroupBox1.Controls.Add(Me.FxLabel1)
        Me.FxGroupBox1.Controls.Add(Me.FxButton3)
        Me.FxGroupBox1.Location = New System.Drawing.Point(680, 23)
        Me.FxGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox1.Size = New System.Drawing.Size(438, 557)
        Me.FxGroupBox1.TabIndex = 4
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "記録５号、６号 印刷時の順位"
        '
        'rdo06
        '
        Me.rdo06.AutoSize = True
        Me.rdo06.Location = New System.Drawing.Point(214, 383)
        Me.rdo06.Name = "rdo06"
        Me.rdo06.Size = New System.Drawing.Size(185, 19)
        Me.rdo06.TabIndex = 14
        Me.rdo06.Text = "代表決定チームの印刷"
        Me.rdo06.UseVisualStyleBackColor = True
        '
        'rdo05
        '
        Me.rdo05.AutoSize = True
        Me.rdo05.Checked = True
        Me.rdo05.Location = New System.Drawing.Point(214, 358)
        Me.rdo05.Name = "rdo05"
        Me.rdo05.Size = New System.Drawing.Size(177, 19)
        Me.rdo05.TabIndex = 13
        Me.rdo05.TabStop = True
        Me.rdo05.Text = "1位、2位、3位の印刷"
        Me.rdo05.UseVisualStyleBackColor = True
        '
        'cmbDaihyo4
        '
        Me.cmbDaihyo4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDaihyo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaihyo4.FormattingEnabled = True
        Me.cmbDaihyo4.Location = New System.Drawing.Point(150, 320)
        Me.cmbDaihyo4.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbDaihyo4.Name = "cmbDaihyo4"
        Me.cmbDaihyo4.Size = New System.Drawing.Size(255, 23)
        Me.cmbDaihyo4.TabIndex = 12
        '
        'cmbDaihyo3
        '
        Me.cmbDaihyo3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDaihyo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaihyo3.FormattingEnabled = True
        Me.cmbDaihyo3.Location = New System.Drawing.Point(150, 289)
        Me.cmbDaihyo3.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbDaihyo3.Name = "cmbDaihyo3"
        Me.cmbDaihyo3.Size = New System.Drawing.Size(255, 23)
        Me.cmbDaihyo3.TabIndex = 11
        '
        'cmbDaihyo2
        '
        Me.cmbDaihyo2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDaihyo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaihyo2.FormattingEnabled = True
        Me.cmbDaihyo2.Location = New System.Drawing.Point(150, 258)
        Me.cmbDaihyo2.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbDaihyo2.Name = "cmbDaihyo2"
        Me.cmbDaihyo2.Size = New System.Drawing.Size(255, 23)
        Me.cmbDaihyo2.TabIndex = 10
        '
        'cmbDaihyo1
        '
        Me.cmbDaihyo1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbDaihyo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbDaihyo1.FormattingEnabled = True
        Me.cmbDaihyo1.Location = New System.Drawing.Point(150, 227)
        Me.cmbDaihyo1.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbDaihyo1.Name = "cmbDaihyo1"
        Me.cmbDaihyo1.Size = New System.Drawing.Size(255, 23)
        Me.cmbDaihyo1.TabIndex = 9
        '
        'FxLabel4
        '
        Me.FxLabel4.AutoSize = True
        Me.FxLabel4.ItemHeadline = True
        Me.FxLabel4.Location = New System.Drawing.Point(12, 227)
        Me.FxLabel4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel4.Name = "FxLabel4"
        Me.FxLabel4.Size = New System.Drawing.Size(135, 15)
        Me.FxLabel4.TabIndex = 13
        Me.FxLabel4.Text = "代表決定のチーム"
        Me.FxLabel4.UseMnemonic = False
        '
        'lblSBR012
        '
        Me.lblSBR012.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSBR012.Location = New System.Drawing.Point(290, 446)
        Me.lblSBR012.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSBR012.Name = "lblSBR012"
        Me.lblSBR012.Size = New System.Drawing.Size(133, 29)
        Me.lblSBR012.TabIndex = 12
        Me.lblSBR012.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSBR012.UseMnemonic = False
        '
        'cmbThird02
        '
        Me.cmbThird02.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbThird02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThird02.FormattingEnabled = True
        Me.cmbThird02.Location = New System.Drawing.Point(150, 177)
        Me.cmbThird02.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbThird02.Name = "cmbThird02"
        Me.cmbThird02.Size = New System.Drawing.Size(255, 23)
        Me.cmbThird02.TabIndex = 7
        '
        'FxButton2
        '
        Me.FxButton2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxButton2.Location = New System.Drawing.Point(75, 446)
        Me.FxButton2.Margin = New System.Windows.Forms.Padding(4)
        Me.FxButton2.Name = "FxButton2"
        Me.FxButton2.Size = New System.Drawing.Size(207, 29)
        Me.FxButton2.TabIndex = 19
        Me.FxButton2.Text = "記録５号順位別印刷"
        Me.FxButton2.UseVisualStyleBackColor = True
        '
        'FxLabel5
        '
        Me.FxLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel5.Location = New System.Drawing.Point(290, 520)
        Me.FxLabel5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel5.Name = "FxLabel5"
        Me.FxLabel5.Size = New System.Drawing.Size(133, 29)
        Me.FxLabel5.TabIndex = 10
        Me.FxLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel5.UseMnemonic = False
        '
        'cmbThird01
        '
        Me.cmbThird01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbThird01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbThird01.FormattingEnabled = True
        Me.cmbThird01.Location = New System.Drawing.Point(150, 146)
        Me.cmbThird01.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbThird01.Name = "cmbThird01"
        Me.cmbThird01.Size = New System.Drawing.Size(255, 23)
        Me.cmbThird01.TabIndex = 5
        '
        'FxButton1
        '
        Me.FxButton1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxButton1.Location = New System.Drawing.Point(75, 520)
        Me.FxButton1.Margin = New System.Windows.Forms.Padding(4)
        Me.FxButton1.Name = "FxButton1"
        Me.FxButton1.Size = New System.Drawing.Size(207, 29)
        Me.FxButton1.TabIndex = 21
        Me.FxButton1.Text = "記録６号順位別印刷"
        Me.FxButton1.UseVisualStyleBackColor = True
        '
        'FxLabel3
        '
        Me.FxLabel3.AutoSize = True
        Me.FxLabel3.ItemHeadline = True
        Me.FxLabel3.Location = New System.Drawing.Point(12, 149)
        Me.FxLabel3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel3.Name = "FxLabel3"
        Me.FxLabel3.Size = New System.Drawing.Size(103, 15)
        Me.FxLabel3.TabIndex = 4
        Me.FxLabel3.Text = "３位のチーム"
        Me.FxLabel3.UseMnemonic = False
        '
        'cmbSecond
        '
        Me.cmbSecond.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbSecond.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbSecond.FormattingEnabled = True
        Me.cmbSecond.Location = New System.Drawing.Point(150, 101)
        Me.cmbSecond.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbSecond.Name = "cmbSecond"
        Me.cmbSecond.Size = New System.Drawing.Size(255, 23)
        Me.cmbSecond.TabIndex = 3
        '
        'FxLabel10
        '
        Me.FxLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel10.Location = New System.Drawing.Point(290, 483)
        Me.FxLabel10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel10.Name = "FxLabel10"
        Me.FxLabel10.Size = New System.Drawing.Size(133, 29)
        Me.FxLabel10.TabIndex = 8
        Me.FxLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel10.UseMnemonic = False
        '
        'FxLabel2
        '
        Me.FxLabel2.AutoSize = True
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(12, 104)
        Me.FxLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(103, 15)
        Me.FxLabel2.TabIndex = 2
        Me.FxLabel2.Text = "２位のチーム"
        Me.FxLabel2.UseMnemonic = False
        '
        'FxButton4
        '
        Me.FxButton4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxButton4.Location = New System.Drawing.Point(75, 483)
        Me.FxButton4.Margin = New System.Windows.Forms.Padding(4)
        Me.FxButton4.Name = "FxButton4"
        Me.FxButton4.Size = New System.Drawing.Size(207, 29)
        Me.FxButton4.TabIndex = 20
        Me.FxButton4.Text = "記録６号印刷      "
        Me.FxButton4.UseVisualStyleBackColor = True
        '
        'cmbFirst
        '
        Me.cmbFirst.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbFirst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFirst.FormattingEnabled = True
        Me.cmbFirst.Location = New System.Drawing.Point(150, 53)
        Me.cmbFirst.Margin = New System.Windows.Forms.Padding(4)
        Me.cmbFirst.Name = "cmbFirst"
        Me.cmbFirst.Size = New System.Drawing.Size(255, 23)
        Me.cmbFirst.TabIndex = 1
        '
        'lblSBR011
        '
        Me.lblSBR011.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSBR011.Location = New System.Drawing.Point(290, 409)
        Me.lblSBR011.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSBR011.Name = "lblSBR011"
        Me.lblSBR011.Size = New System.Drawing.Size(133, 29)
        Me.lblSBR011.TabIndex = 18
        Me.lblSBR011.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSBR011.UseMnemonic = False
        '
        'FxLabel1
        '
        Me.FxLabel1.AutoSize = True
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(12, 56)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(103, 15)
        Me.FxLabel1.TabIndex = 0
        Me.FxLabel1.Text = "１位のチーム"
        Me.FxLabel1.UseMnemonic = False
        '
        'FxButton3
        '
        Me.FxButton3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxButton3.Location = New System.Drawing.Point(75, 409)
        Me.FxButton3.Margin = New System.Windows.Forms.Padding(4)
        Me.FxButton3.Name = "FxButton3"
        Me.FxButton3.Size = New System.Drawing.Size(207, 29)
        Me.FxButton3.TabIndex = 18
        Me.FxButton3.Text = "記録５号印刷      "
        Me.FxButton3.UseVisualStyleBackColor = True
        '
        'FxGroupBox3
        '
        Me.FxGroupBox3.BackColor = System.Drawing.Color.Transparent
        Me.FxGroupBox3.Controls.Add(Me.btnSBR009_042)
        Me.FxGroupBox3.Controls.Add(Me.lblSBR0042)
        Me.FxGroupBox3.Controls.Add(Me.btnSBR009_041)
        Me.FxGroupBox3.Controls.Add(Me.lblSBR0041)
        Me.FxGroupBox3.Controls.Add(Me.chkRenrakusaki)
        Me.FxGroupBox3.Controls.Add(Me.txtKiteiIninng)
        Me.FxGroupBox3.Controls.Add(Me.btnALL)
        Me.FxGroupBox3.Controls.Add(Me.spd02)
        Me.FxGroupBox3.Controls.Add(Me.txt02)
        Me.FxGroupBox3.Controls.Add(Me.txt01)
        Me.FxGroupBox3.Controls.Add(Me.FxLabel7)
        Me.FxGroupBox3.Controls.Add(Me.FxLabel6)
        Me.FxGroupBox3.Controls.Add(Me.btnSBR009_04)
        Me.FxGroupBox3.Controls.Add(Me.lblSBR004)
        Me.FxGroupBox3.Location = New System.Drawing.Point(5, 166)
        Me.FxGroupBox3.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox3.Name = "FxGroupBox3"
        Me.FxGroupBox3.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox3.Size = New System.Drawing.Size(671, 414)
        Me.FxGroupBox3.TabIndex = 2
        Me.FxGroupBox3.TabStop = False
        Me.FxGroupBox3.Text = "記録４号 印刷範囲指定"
        '
        'btnSBR009_042
        '
        Me.btnSBR009_042.Location = New System.Drawing.Point(245, 377)
        Me.btnSBR009_042.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSBR009_042.Name = "btnSBR009_042"
        Me.btnSBR009_042.Size = New System.Drawing.Size(272, 29)
        Me.btnSBR009_042.TabIndex = 8
        Me.btnSBR009_042.Text = "記録４号印刷(４号情報＋投打成績)"
        Me.btnSBR009_042.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSBR009_042.UseVisualStyleBackColor = True
        '
        'lblSBR0042
        '
        Me.lblSBR0042.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSBR0042.Location = New System.Drawing.Point(525, 377)
        Me.lblSBR0042.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSBR0042.Name = "lblSBR0042"
        Me.lblSBR0042.Size = New System.Drawing.Size(133, 29)
        Me.lblSBR0042.TabIndex = 25
        Me.lblSBR0042.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSBR0042.UseMnemonic = False
        '
        'btnSBR009_041
        '
        Me.btnSBR009_041.Location = New System.Drawing.Point(245, 340)
        Me.btnSBR009_041.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSBR009_041.Name = "btnSBR009_041"
        Me.btnSBR009_041.Size = New System.Drawing.Size(272, 29)
        Me.btnSBR009_041.TabIndex = 6
        Me.btnSBR009_041.Text = "記録４号印刷(バッテリー長打抜き)"
        Me.btnSBR009_041.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSBR009_041.UseVisualStyleBackColor = True
        '
        'lblSBR0041
        '
        Me.lblSBR0041.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSBR0041.Location = New System.Drawing.Point(525, 340)
        Me.lblSBR0041.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSBR0041.Name = "lblSBR0041"
        Me.lblSBR0041.Size = New System.Drawing.Size(133, 29)
        Me.lblSBR0041.TabIndex = 23
        Me.lblSBR0041.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSBR0041.UseMnemonic = False
        '
        'chkRenrakusaki
        '
        Me.chkRenrakusaki.AutoSize = True
        Me.chkRenrakusaki.Checked = True
        Me.chkRenrakusaki.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkRenrakusaki.DefaultValue = "1"
        Me.chkRenrakusaki.Location = New System.Drawing.Point(116, 307)
        Me.chkRenrakusaki.Name = "chkRenrakusaki"
        Me.chkRenrakusaki.Size = New System.Drawing.Size(122, 19)
        Me.chkRenrakusaki.TabIndex = 2
        Me.chkRenrakusaki.Text = "連絡先を印字"
        Me.chkRenrakusaki.UseVisualStyleBackColor = True
        Me.chkRenrakusaki.Value = "1"
        '
        'txtKiteiIninng
        '
        Me.txtKiteiIninng.Location = New System.Drawing.Point(493, 16)
        Me.txtKiteiIninng.Name = "txtKiteiIninng"
        Me.txtKiteiIninng.Size = New System.Drawing.Size(100, 22)
        Me.txtKiteiIninng.TabIndex = 21
        Me.txtKiteiIninng.Visible = False
        '
        'btnALL
        '
        Me.btnALL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnALL.Location = New System.Drawing.Point(17, 302)
        Me.btnALL.Name = "btnALL"
        Me.btnALL.Size = New System.Drawing.Size(37, 23)
        Me.btnALL.TabIndex = 20
        Me.btnALL.Text = "一括"
        Me.btnALL.UseVisualStyleBackColor = True
        '
        'spd02
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ColumnElement1.Lock = True
        ColumnElement1.Width = 30
        ColumnElement2.Lock = True
        ColumnElement2.Width = 60
        ColumnElement3.Lock = True
        ColumnElement3.Width = 90
        ColumnElement4.Lock = True
        ColumnElement4.Width = 220
        ColumnElement5.Lock = True
        ColumnElement5.Width = 220
        ColumnElement6.Lock = True
        ColumnElement6.Visible = False
        ColumnElement7.Lock = True
        ColumnElement7.Visible = False
        ColumnElement8.Lock = True
        ColumnElement8.Visible = False
        Me.spd02.Columns.Add(ColumnElement1)
        Me.spd02.Columns.Add(ColumnElement2)
        Me.spd02.Columns.Add(ColumnElement3)
        Me.spd02.Columns.Add(ColumnElement4)
        Me.spd02.Columns.Add(ColumnElement5)
        Me.spd02.Columns.Add(ColumnElement6)
        Me.spd02.Columns.Add(ColumnElement7)
        Me.spd02.Columns.Add(ColumnElement8)
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = True
        Me.spd02.HorizontalScroll.LargeChange = 590
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(4, 131)
        Me.spd02.HorizontalScroll.Maximum = 590
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(152, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = False
        Me.spd02.Location = New System.Drawing.Point(17, 24)
        Me.spd02.Margin = New System.Windows.Forms.Padding(5)
        Me.spd02.Name = "spd02"
        Me.spd02.RecordCount = 1
        RowElement1.Height = 23
        RowElement1.Lock = True
        RowElement2.Height = 23
        RowElement2.Lock = True
        Me.spd02.Rows.Add(RowElement1)
        Me.spd02.Rows.Add(RowElement2)
        Me.spd02.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleRow
        MappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell1.Column = 0
        MappingCell1.ForeColor = System.Drawing.Color.White
        MappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell1.Row = 0
        MappingCell1.Text = "選択"
        MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell6.Column = 1
        MappingCell6.ForeColor = System.Drawing.Color.White
        MappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell6.Row = 0
        MappingCell6.Text = "試合番号"
        MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell7.Column = 2
        MappingCell7.ForeColor = System.Drawing.Color.White
        MappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell7.Row = 0
        MappingCell7.Text = "試合日"
        MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell8.Column = 3
        MappingCell8.ForeColor = System.Drawing.Color.White
        MappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell8.Row = 0
        MappingCell8.Text = "先攻"
        MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell9.Column = 4
        MappingCell9.ForeColor = System.Drawing.Color.White
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell9.Row = 0
        MappingCell9.Text = "後攻"
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell10.Column = 6
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell10.Row = 0
        MappingCell10.Text = "先攻チーム番号"
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell11.Column = 7
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell11.Row = 0
        MappingCell11.Text = "後攻チーム番号"
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell12.Column = 0
        MappingCell12.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        MappingCell12.Edit = True
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell12.MappingName = "CHECK"
        MappingCell12.Row = 1
        MappingCell12.Text = "False"
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell13.Column = 1
        MappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell13.MappingName = "GAME_NO"
        MappingCell13.Row = 1
        MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell14.Column = 2
        MappingCell14.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.TextBox
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell14.MappingName = "GAME_DAY"
        MappingCell14.Row = 1
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell15.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell15.Column = 3
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.MappingName = "TEAM_NM_S"
        MappingCell15.Row = 1
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell16.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell16.Column = 4
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell16.MappingName = "TEAM_NM_E"
        MappingCell16.Row = 1
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell17.Column = 6
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell17.MappingName = "TEAM_CD_S"
        MappingCell17.Row = 1
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell18.Column = 7
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell18.MappingName = "TEAM_CD_E"
        MappingCell18.Row = 1
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(MappingCell1)
        Me.spd02.SettingCells.Add(MappingCell6)
        Me.spd02.SettingCells.Add(MappingCell7)
        Me.spd02.SettingCells.Add(MappingCell8)
        Me.spd02.SettingCells.Add(MappingCell9)
        Me.spd02.SettingCells.Add(MappingCell10)
        Me.spd02.SettingCells.Add(MappingCell11)
        Me.spd02.SettingCells.Add(MappingCell12)
        Me.spd02.SettingCells.Add(MappingCell13)
        Me.spd02.SettingCells.Add(MappingCell14)
        Me.spd02.SettingCells.Add(MappingCell15)
        Me.spd02.SettingCells.Add(MappingCell16)
        Me.spd02.SettingCells.Add(MappingCell17)
        Me.spd02.SettingCells.Add(MappingCell18)
        Me.spd02.Size = New System.Drawing.Size(641, 270)
        Me.spd02.TabIndex = 17
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 1
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(620, 0)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 266)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = True
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd02.ZebraStripeMode = True
        '
        'txt02
        '
        Me.txt02.Location = New System.Drawing.Point(406, 16)
        Me.txt02.MaxLength = 3
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(70, 22)
        Me.txt02.TabIndex = 3
        Me.txt02.Visible = False
        '
        'txt01
        '
        Me.txt01.Location = New System.Drawing.Point(281, 16)
        Me.txt01.MaxLength = 3
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(75, 22)
        Me.txt01.TabIndex = 2
        Me.txt01.Visible = False
        '
        'FxLabel7
        '
        Me.FxLabel7.AutoSize = True
        Me.FxLabel7.ItemHeadline = True
        Me.FxLabel7.Location = New System.Drawing.Point(376, 19)
        Me.FxLabel7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel7.Name = "FxLabel7"
        Me.FxLabel7.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel7.TabIndex = 2
        Me.FxLabel7.Text = "～"
        Me.FxLabel7.UseMnemonic = False
        Me.FxLabel7.Visible = False
        '
        'FxLabel6
        '
        Me.FxLabel6.AutoSize = True
        Me.FxLabel6.ItemHeadline = True
        Me.FxLabel6.Location = New System.Drawing.Point(182, 19)
        Me.FxLabel6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel6.Name = "FxLabel6"
        Me.FxLabel6.Size = New System.Drawing.Size(71, 15)
        Me.FxLabel6.TabIndex = 0
        Me.FxLabel6.Text = "試合番号"
        Me.FxLabel6.UseMnemonic = False
        Me.FxLabel6.Visible = False
        '
        'btnSBR009_04
        '
        Me.btnSBR009_04.Location = New System.Drawing.Point(245, 303)
        Me.btnSBR009_04.Margin = New System.Windows.Forms.Padding(4)
        Me.btnSBR009_04.Name = "btnSBR009_04"
        Me.btnSBR009_04.Size = New System.Drawing.Size(272, 29)
        Me.btnSBR009_04.TabIndex = 3
        Me.btnSBR009_04.Text = "記録４号印刷"
        Me.btnSBR009_04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnSBR009_04.UseVisualStyleBackColor = True
        '
        'lblSBR004
        '
        Me.lblSBR004.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSBR004.Location = New System.Drawing.Point(525, 303)
        Me.lblSBR004.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.lblSBR004.Name = "lblSBR004"
        Me.lblSBR004.Size = New System.Drawing.Size(133, 29)
        Me.lblSBR004.TabIndex = 4
        Me.lblSBR004.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSBR004.UseMnemonic = False
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        '
        'Body
        '
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.chkSBR009_01
        '
        'Cmb001
        '
        Me.Cmb001.DefaultValue = "0"
        Me.Cmb001.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Cmb001.FormattingEnabled = True
        Me.Cmb001.Items.AddRange(New Object() {"JAPANESE", "ENGLISH"})
        Me.Cmb001.Location = New System.Drawing.Point(1028, 3)
        Me.Cmb001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb001.Name = "Cmb001"
        Me.Cmb001.Size = New System.Drawing.Size(70, 20)
        Me.Cmb001.TabIndex = 9
        Me.Cmb001.TabStop = False
        '
        'SBR003
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1152, 686)
        Me.Controls.Add(Me.Cmb001)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.Name = "SBR003"
        Me.Text = "大会結果報告書印刷"
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.Cmb001, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.FxGroupBox2.ResumeLayout(False)
        Me.FxGroupBox4.ResumeLayout(False)
        Me.FxGroupBox4.PerformLayout()
        Me.FxGroupBox1.ResumeLayout(False)
        Me.FxGroupBox1.PerformLayout()
        Me.FxGroupBox3.ResumeLayout(False)
        Me.FxGroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents _
        btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxGroupBox2 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents FxGroupBox1 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents cmbThird01 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel3 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmbSecond As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmbFirst As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxGroupBox3 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents cmbThird02 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel10 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents _
        FxButton4 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblSBR011 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents _
        FxButton3 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblSBR004 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents _
        btnSBR009_04 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel7 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel6 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxGroupBox4 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents _
        chkSBR009_05 As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents _
        chkSBR009_03 As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents _
        chkSBR009_04 As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents _
        chkSBR009_02 As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents _
        chkSBR009_01 As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxNumericBox
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxNumericBox
    Friend WithEvents lblSBR012 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents _
        FxButton2 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel5 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents _
        FxButton1 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents rdo02 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo01 As System.Windows.Forms.RadioButton
    Friend WithEvents _
        btnSBR009 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblSBR009 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel4 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmbDaihyo4 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents cmbDaihyo3 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents cmbDaihyo2 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents cmbDaihyo1 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents spd02 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents _
        btnALL As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txtKiteiIninng As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents _
        chkRenrakusaki As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents _
        btnSBR009_042 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblSBR0042 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents _
        btnSBR009_041 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblSBR0041 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents Cmb001 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents rdo06 As System.Windows.Forms.RadioButton
    Friend WithEvents rdo05 As System.Windows.Forms.RadioButton
End Class
