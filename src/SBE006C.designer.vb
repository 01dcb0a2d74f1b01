Partial Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
		Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
		Dim MappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim ColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
		Dim RowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
		Dim RowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
		Dim MappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Dim MappingCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
		Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
		Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
		Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
		Me.tab01 = New System.Windows.Forms.TabControl()
		Me.TabPage1 = New System.Windows.Forms.TabPage()
		Me.btn04 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn03 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn02 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn05 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn15 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn14 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn13 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn12 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn11 = New NC.Fx.Windows.Forms.FxButton()
		Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd06 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd05 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd04 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd03 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl09 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.TabPage2 = New System.Windows.Forms.TabPage()
		Me.btn10 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn09 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn08 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn07 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn06 = New NC.Fx.Windows.Forms.FxButton()
		Me.spd07 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.btn20 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn19 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn18 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn17 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn16 = New NC.Fx.Windows.Forms.FxButton()
		Me.lbl10 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd11 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl11 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd10 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl12 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd09 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl13 = New NC.Fx.Windows.Forms.FxLabel()
		Me.spd08 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl14 = New NC.Fx.Windows.Forms.FxLabel()
		Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel()
		Me.spd12 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
		Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
		Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
		Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
		Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
		Me.pnl05 = New System.Windows.Forms.Panel()
		Me.btn22 = New NC.Fx.Windows.Forms.FxButton()
		Me.btn21 = New NC.Fx.Windows.Forms.FxButton()
		Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox()
		Me.lbl15 = New NC.Fx.Windows.Forms.FxLabel()
		Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel()
		Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox()
		Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox()
		Me.pnl08 = New NC.Fx.Windows.Forms.FxPanel()
		Me.btnBack = New NC.Fx.Windows.Forms.FxButton()
		Me.btnDelete = New NC.Fx.Windows.Forms.FxButton()
		Me.btnModify = New NC.Fx.Windows.Forms.FxButton()
		Me.btnAdd = New NC.Fx.Windows.Forms.FxButton()
		Me.pnl07 = New NC.Fx.Windows.Forms.FxPanel()
		Me.btnPrint = New NC.Fx.Windows.Forms.FxButton()
		Me.pnl09 = New NC.Fx.Windows.Forms.FxPanel()
		Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
		Me.pnl01.SuspendLayout
		Me.pnl02.SuspendLayout
		Me.pnl04.SuspendLayout
		Me.tab01.SuspendLayout
		Me.TabPage1.SuspendLayout
		Me.TabPage2.SuspendLayout
		Me.pnl03.SuspendLayout
		Me.pnl05.SuspendLayout
		Me.pnl06.SuspendLayout
		Me.pnl08.SuspendLayout
		Me.pnl07.SuspendLayout
		Me.SuspendLayout
		'
		'txtMode
		'
		Me.txtMode.TabIndex = 4
		'
		'txtPitcherCatcherMaxCount
		'
		Me.txtPitcherCatcherMaxCount.TabIndex = 5
		'
		'txtLongHitMaxCount
		'
		Me.txtLongHitMaxCount.TabIndex = 0
		'
		'pnl01
		'
		Me.pnl01.AutoScroll = true
		Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnl01.Controls.Add(Me.pnl02)
		Me.pnl01.Controls.Add(Me.pnl06)
		Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnl01.Location = New System.Drawing.Point(0, 26)
		Me.pnl01.Name = "pnl01"
		Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
		Me.pnl01.Size = New System.Drawing.Size(1018, 682)
		Me.pnl01.TabIndex = 3
		'
		'pnl02
		'
		Me.pnl02.BackColor = System.Drawing.Color.White
		Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.pnl02.Controls.Add(Me.pnl04)
		Me.pnl02.Controls.Add(Me.pnl03)
		Me.pnl02.Controls.Add(Me.pnl05)
		Me.pnl02.Location = New System.Drawing.Point(9, 9)
		Me.pnl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
		Me.pnl02.Name = "pnl02"
		Me.pnl02.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
		Me.pnl02.Size = New System.Drawing.Size(994, 613)
		Me.pnl02.TabIndex = 0
		'
		'pnl04
		'
		Me.pnl04.Controls.Add(Me.tab01)
		Me.pnl04.Dock = System.Windows.Forms.DockStyle.Fill
		Me.pnl04.Location = New System.Drawing.Point(10, 105)
		Me.pnl04.Name = "pnl04"
		Me.pnl04.Size = New System.Drawing.Size(970, 427)
		Me.pnl04.TabIndex = 1
		'
		'tab01
		'
		Me.tab01.Controls.Add(Me.TabPage1)
		Me.tab01.Controls.Add(Me.TabPage2)
		Me.tab01.Dock = System.Windows.Forms.DockStyle.Fill
		Me.tab01.Location = New System.Drawing.Point(0, 0)
		Me.tab01.Name = "tab01"
		Me.tab01.SelectedIndex = 0
		Me.tab01.Size = New System.Drawing.Size(970, 427)
		Me.tab01.TabIndex = 0
		'
		'TabPage1
		'
		Me.TabPage1.Controls.Add(Me.btn04)
		Me.TabPage1.Controls.Add(Me.btn03)
		Me.TabPage1.Controls.Add(Me.btn02)
		Me.TabPage1.Controls.Add(Me.btn01)
		Me.TabPage1.Controls.Add(Me.btn05)
		Me.TabPage1.Controls.Add(Me.btn15)
		Me.TabPage1.Controls.Add(Me.btn14)
		Me.TabPage1.Controls.Add(Me.btn13)
		Me.TabPage1.Controls.Add(Me.btn12)
		Me.TabPage1.Controls.Add(Me.btn11)
		Me.TabPage1.Controls.Add(Me.lbl05)
		Me.TabPage1.Controls.Add(Me.spd06)
		Me.TabPage1.Controls.Add(Me.lbl06)
		Me.TabPage1.Controls.Add(Me.spd05)
		Me.TabPage1.Controls.Add(Me.lbl07)
		Me.TabPage1.Controls.Add(Me.spd04)
		Me.TabPage1.Controls.Add(Me.lbl08)
		Me.TabPage1.Controls.Add(Me.spd03)
		Me.TabPage1.Controls.Add(Me.lbl09)
		Me.TabPage1.Controls.Add(Me.spd02)
		Me.TabPage1.Location = New System.Drawing.Point(4, 22)
		Me.TabPage1.Name = "TabPage1"
		Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
		Me.TabPage1.Size = New System.Drawing.Size(962, 401)
		Me.TabPage1.TabIndex = 0
		Me.TabPage1.Text = "先攻"
		Me.TabPage1.UseVisualStyleBackColor = true
		'
		'btn04
		'
		Me.btn04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn04.Location = New System.Drawing.Point(483, 231)
		Me.btn04.Name = "btn04"
		Me.btn04.Size = New System.Drawing.Size(65, 23)
		Me.btn04.TabIndex = 13
		Me.btn04.Text = "行追加"
		Me.btn04.UseVisualStyleBackColor = true
		'
		'btn03
		'
		Me.btn03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn03.Location = New System.Drawing.Point(164, 231)
		Me.btn03.Name = "btn03"
		Me.btn03.Size = New System.Drawing.Size(65, 23)
		Me.btn03.TabIndex = 9
		Me.btn03.Text = "行追加"
		Me.btn03.UseVisualStyleBackColor = true
		'
		'btn02
		'
		Me.btn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn02.Location = New System.Drawing.Point(468, 3)
		Me.btn02.Name = "btn02"
		Me.btn02.Size = New System.Drawing.Size(65, 23)
		Me.btn02.TabIndex = 5
		Me.btn02.Text = "行追加"
		Me.btn02.UseVisualStyleBackColor = true
		'
		'btn01
		'
		Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn01.Location = New System.Drawing.Point(190, 3)
		Me.btn01.Name = "btn01"
		Me.btn01.Size = New System.Drawing.Size(65, 23)
		Me.btn01.TabIndex = 1
		Me.btn01.Text = "行追加"
		Me.btn01.UseVisualStyleBackColor = true
		'
		'btn05
		'
		Me.btn05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn05.Location = New System.Drawing.Point(802, 231)
		Me.btn05.Name = "btn05"
		Me.btn05.Size = New System.Drawing.Size(65, 23)
		Me.btn05.TabIndex = 17
		Me.btn05.Text = "行追加"
		Me.btn05.UseVisualStyleBackColor = true
		'
		'btn15
		'
		Me.btn15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn15.Location = New System.Drawing.Point(871, 231)
		Me.btn15.Name = "btn15"
		Me.btn15.Size = New System.Drawing.Size(65, 23)
		Me.btn15.TabIndex = 18
		Me.btn15.Text = "選択"
		Me.btn15.UseVisualStyleBackColor = true
		'
		'btn14
		'
		Me.btn14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn14.Location = New System.Drawing.Point(552, 231)
		Me.btn14.Name = "btn14"
		Me.btn14.Size = New System.Drawing.Size(65, 23)
		Me.btn14.TabIndex = 14
		Me.btn14.Text = "選択"
		Me.btn14.UseVisualStyleBackColor = true
		'
		'btn13
		'
		Me.btn13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn13.Location = New System.Drawing.Point(233, 231)
		Me.btn13.Name = "btn13"
		Me.btn13.Size = New System.Drawing.Size(65, 23)
		Me.btn13.TabIndex = 10
		Me.btn13.Text = "選択"
		Me.btn13.UseVisualStyleBackColor = true
		'
		'btn12
		'
		Me.btn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn12.Location = New System.Drawing.Point(537, 3)
		Me.btn12.Name = "btn12"
		Me.btn12.Size = New System.Drawing.Size(65, 23)
		Me.btn12.TabIndex = 6
		Me.btn12.Text = "選択"
		Me.btn12.UseVisualStyleBackColor = true
		'
		'btn11
		'
		Me.btn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.btn11.Location = New System.Drawing.Point(259, 3)
		Me.btn11.Name = "btn11"
		Me.btn11.Size = New System.Drawing.Size(65, 23)
		Me.btn11.TabIndex = 2
		Me.btn11.Text = "選択"
		Me.btn11.UseVisualStyleBackColor = true
		'
		'lbl05
		'
		Me.lbl05.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.lbl05.ForeColor = System.Drawing.Color.White
		Me.lbl05.ItemHeadline = true
		Me.lbl05.Location = New System.Drawing.Point(3, 5)
		Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
		Me.lbl05.Name = "lbl05"
		Me.lbl05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lbl05.Size = New System.Drawing.Size(100, 22)
		Me.lbl05.TabIndex = 0
		Me.lbl05.Tag = "title"
		Me.lbl05.Text = "投手"
		Me.lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl05.UseMnemonic = false
		'
		'spd06
		'
		Me.spd06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.spd06.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
		Me.spd06.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
		ColumnElement1.Lock = true
		ColumnElement1.Width = 25
		ColumnElement2.Lock = true
		ColumnElement2.Width = 201
		ColumnElement3.Lock = true
		ColumnElement3.Width = 33
		ColumnElement4.Lock = true
		ColumnElement4.Width = 0
		ColumnElement5.Lock = true
		ColumnElement5.Width = 0
		ColumnElement6.Lock = true
		ColumnElement6.Width = 0
		ColumnElement7.Lock = true
		ColumnElement7.Width = 33
		Me.spd06.Columns.Add(ColumnElement1)
		Me.spd06.Columns.Add(ColumnElement2)
		Me.spd06.Columns.Add(ColumnElement3)
		Me.spd06.Columns.Add(ColumnElement4)
		Me.spd06.Columns.Add(ColumnElement5)
		Me.spd06.Columns.Add(ColumnElement6)
		Me.spd06.Columns.Add(ColumnElement7)
		Me.spd06.DisabledForeColor = System.Drawing.SystemColors.Control
		Me.spd06.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.spd06.HorizontalScroll.AutoRedraw = true
		Me.spd06.HorizontalScroll.Enabled = false
		Me.spd06.HorizontalScroll.LargeChange = 250
		Me.spd06.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
		Me.spd06.HorizontalScroll.Maximum = 265
		Me.spd06.HorizontalScroll.Name = "hScrollBar"
		Me.spd06.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
		Me.spd06.HorizontalScroll.TabIndex = 16
		Me.spd06.HorizontalScroll.Visible = false
		Me.spd06.Location = New System.Drawing.Point(641, 255)
		Me.spd06.Margin = New System.Windows.Forms.Padding(4, 4, 1, 4)
		Me.spd06.Name = "spd06"
		Me.spd06.NumberingMapItem = "No"
		Me.spd06.RecordCount = 1
		RowElement1.Height = 23
		RowElement1.Lock = true
		RowElement2.Height = 23
		RowElement2.Lock = true
		Me.spd06.Rows.Add(RowElement1)
		Me.spd06.Rows.Add(RowElement2)
		MappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell1.Column = 0
		MappingCell1.ForeColor = System.Drawing.Color.White
		MappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell1.Row = 0
		MappingCell1.Text = "No"
		MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell2.Column = 1
		MappingCell2.ForeColor = System.Drawing.Color.White
		MappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell2.Row = 0
		MappingCell2.Text = "選手名称"
		MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell3.Column = 2
		MappingCell3.ForeColor = System.Drawing.Color.White
		MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell3.Row = 0
		MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell4.Column = 3
		MappingCell4.ForeColor = System.Drawing.Color.White
		MappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell4.Row = 0
		MappingCell4.Text = "背番号"
		MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell5.Column = 4
		MappingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell5.Row = 0
		MappingCell5.Text = "回数"
		MappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell6.Column = 5
		MappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell6.Row = 0
		MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell7.Column = 6
		MappingCell7.ForeColor = System.Drawing.Color.White
		MappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell7.Row = 0
		MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell8.Column = 0
		MappingCell8.ForeColor = System.Drawing.Color.White
		MappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell8.MappingName = "No"
		MappingCell8.Row = 1
		MappingCell8.TabStop = false
		MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell9.Column = 1
		MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell9.MappingName = "PLAYER_NM_DSP"
		MappingCell9.Row = 1
		MappingCell9.TabStop = false
		MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell10.Column = 2
		MappingCell10.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
		MappingCell10.Edit = true
		MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell10.Row = 1
		MappingCell10.Text = "検索"
		MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell11.Column = 3
		MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell11.MappingName = "BACK_NO"
		MappingCell11.Row = 1
		MappingCell11.TabStop = false
		MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell12.Column = 4
		MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell12.MappingName = "KAISU"
		MappingCell12.Row = 1
		MappingCell12.TabStop = false
		MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell13.Column = 5
		MappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell13.MappingName = "PLAYER_NM"
		MappingCell13.Row = 1
		MappingCell13.TabStop = false
		MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell14.Column = 6
		MappingCell14.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
		MappingCell14.Edit = true
		MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell14.Row = 1
		MappingCell14.Text = "削除"
		MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.spd06.SettingCells.Add(MappingCell1)
		Me.spd06.SettingCells.Add(MappingCell2)
		Me.spd06.SettingCells.Add(MappingCell3)
		Me.spd06.SettingCells.Add(MappingCell4)
		Me.spd06.SettingCells.Add(MappingCell5)
		Me.spd06.SettingCells.Add(MappingCell6)
		Me.spd06.SettingCells.Add(MappingCell7)
		Me.spd06.SettingCells.Add(MappingCell8)
		Me.spd06.SettingCells.Add(MappingCell9)
		Me.spd06.SettingCells.Add(MappingCell10)
		Me.spd06.SettingCells.Add(MappingCell11)
		Me.spd06.SettingCells.Add(MappingCell12)
		Me.spd06.SettingCells.Add(MappingCell13)
		Me.spd06.SettingCells.Add(MappingCell14)
		Me.spd06.Size = New System.Drawing.Size(314, 202)
		Me.spd06.TabIndex = 19
		Me.spd06.TitleColumnCount = 1
		Me.spd06.TitleRowCount = 1
		Me.spd06.TitleRowSelectKeepOut = true
		Me.spd06.VerticalScroll.AutoRedraw = true
		Me.spd06.VerticalScroll.Enabled = false
		Me.spd06.VerticalScroll.Location = New System.Drawing.Point(224, 9)
		Me.spd06.VerticalScroll.Name = "vScrollBar"
		Me.spd06.VerticalScroll.Size = New System.Drawing.Size(17, 143)
		Me.spd06.VerticalScroll.TabIndex = 17
		Me.spd06.VerticalScroll.Visible = false
		Me.spd06.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196,Byte),Integer), CType(CType(208,Byte),Integer), CType(CType(247,Byte),Integer))
		Me.spd06.ZebraStripeMode = true
		'
		'lbl06
		'
		Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.lbl06.ForeColor = System.Drawing.Color.White
		Me.lbl06.ItemHeadline = true
		Me.lbl06.Location = New System.Drawing.Point(348, 5)
		Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
		Me.lbl06.Name = "lbl06"
		Me.lbl06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
		Me.lbl06.Size = New System.Drawing.Size(100, 22)
		Me.lbl06.TabIndex = 4
		Me.lbl06.Tag = "title"
		Me.lbl06.Text = "捕手"
		Me.lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.lbl06.UseMnemonic = false
		'
		'spd05
		'
		Me.spd05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.spd05.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
		Me.spd05.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
		ColumnElement8.Lock = true
		ColumnElement8.Width = 25
		ColumnElement9.Lock = true
		ColumnElement9.Width = 201
		ColumnElement10.Lock = true
		ColumnElement10.Width = 33
		ColumnElement11.Lock = true
		ColumnElement11.Width = 0
		ColumnElement12.Lock = true
		ColumnElement12.Width = 0
		ColumnElement13.Lock = true
		ColumnElement13.Width = 0
		ColumnElement14.Lock = true
		ColumnElement14.Width = 33
		Me.spd05.Columns.Add(ColumnElement8)
		Me.spd05.Columns.Add(ColumnElement9)
		Me.spd05.Columns.Add(ColumnElement10)
		Me.spd05.Columns.Add(ColumnElement11)
		Me.spd05.Columns.Add(ColumnElement12)
		Me.spd05.Columns.Add(ColumnElement13)
		Me.spd05.Columns.Add(ColumnElement14)
		Me.spd05.DisabledForeColor = System.Drawing.SystemColors.Control
		Me.spd05.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
		Me.spd05.HorizontalScroll.AutoRedraw = true
		Me.spd05.HorizontalScroll.Enabled = false
		Me.spd05.HorizontalScroll.LargeChange = 250
		Me.spd05.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
		Me.spd05.HorizontalScroll.Maximum = 265
		Me.spd05.HorizontalScroll.Name = "hScrollBar"
		Me.spd05.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
		Me.spd05.HorizontalScroll.TabIndex = 16
		Me.spd05.HorizontalScroll.Visible = false
		Me.spd05.Location = New System.Drawing.Point(322, 255)
		Me.spd05.Margin = New System.Windows.Forms.Padding(4, 4, 1, 4)
		Me.spd05.Name = "spd05"
		Me.spd05.NumberingMapItem = "No"
		Me.spd05.RecordCount = 1
		RowElement3.Height = 23
		RowElement3.Lock = true
		RowElement4.Height = 23
		RowElement4.Lock = true
		Me.spd05.Rows.Add(RowElement3)
		Me.spd05.Rows.Add(RowElement4)
		MappingCell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell15.Column = 0
		MappingCell15.ForeColor = System.Drawing.Color.White
		MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell15.Row = 0
		MappingCell15.Text = "No"
		MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell16.Column = 1
		MappingCell16.ForeColor = System.Drawing.Color.White
		MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell16.Row = 0
		MappingCell16.Text = "選手名称"
		MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell17.Column = 2
		MappingCell17.ForeColor = System.Drawing.Color.White
		MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell17.Row = 0
		MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell18.Column = 3
		MappingCell18.ForeColor = System.Drawing.Color.White
		MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell18.Row = 0
		MappingCell18.Text = "背番号"
		MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell19.Column = 4
		MappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell19.Row = 0
		MappingCell19.Text = "回数"
		MappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell20.Column = 5
		MappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell20.Row = 0
		MappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell21.Column = 6
		MappingCell21.ForeColor = System.Drawing.Color.White
		MappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell21.Row = 0
		MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
		MappingCell22.Column = 0
		MappingCell22.ForeColor = System.Drawing.Color.White
		MappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell22.MappingName = "No"
		MappingCell22.Row = 1
		MappingCell22.TabStop = false
		MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell23.Column = 1
		MappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell23.MappingName = "PLAYER_NM_DSP"
		MappingCell23.Row = 1
		MappingCell23.TabStop = false
		MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell24.Column = 2
		MappingCell24.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
		MappingCell24.Edit = true
		MappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell24.Row = 1
		MappingCell24.Text = "検索"
		MappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell25.Column = 3
		MappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell25.MappingName = "BACK_NO"
		MappingCell25.Row = 1
		MappingCell25.TabStop = false
		MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell26.Column = 4
		MappingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell26.MappingName = "KAISU"
		MappingCell26.Row = 1
		MappingCell26.TabStop = false
		MappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell27.Column = 5
		MappingCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell27.MappingName = "PLAYER_NM"
		MappingCell27.Row = 1
		MappingCell27.TabStop = false
		MappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		MappingCell28.Column = 6
		MappingCell28.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
		MappingCell28.Edit = true
		MappingCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
		MappingCell28.Row = 1
		MappingCell28.Text = "削除"
		MappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
		Me.spd05.SettingCells.Add(MappingCell15)
		Me.spd05.SettingCells.Add(MappingCell16)
		Me.spd05.SettingCells.Add(MappingCell17)
		Me.spd05.SettingCells.Add(MappingCell18)
		Me.spd05.SettingCells.Add(MappingCell19)
		Me.spd05.SettingCells.Add(MappingCell20)
		Me.spd05.SettingCells.Add(MappingCell21)
		Me.spd05.SettingCells.Add(MappingCell22)
		Me.spd05.SettingCells.Add(MappingCell23)
		Me.spd05.SettingCells.Add(MappingCell24)
		Me.spd05.SettingCells.Add(MappingCell25)
		Me.spd05.SettingCells.Add(MappingCell26)
		Me.spd05.SettingCells.Add(MappingCell27)
		Me.spd05.SettingCells.Add(MappingCell28)
		Me.spd05.Size = New System.Drawing.Size(314, 202)
		Me.spd05.TabIndex = 15
		Me.spd05.TitleColumnCount = 1
		Me.spd05.TitleRowCount = 1
		Me.spd05.TitleRowSelectKeepOut = true
		Me.spd05.VerticalScroll.AutoRedraw = true
		Me.spd05.VerticalScroll.Enabled = false
		Me.InitializeComponentPart2()
		Me.InitializeComponentPart3()
		Me.InitializeComponentPart4()
		Me.InitializeComponentPart5()
		Me.InitializeComponentPart6()
	End Sub

End Class
