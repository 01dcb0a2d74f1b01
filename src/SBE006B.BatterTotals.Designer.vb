Partial Class SBE006B
    Inherits NCCommonLib.AbsInputForm

    'メモ : 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement25 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Me.spd04.Size = New System.Drawing.Size(1034, 314)
        Me.spd04.TabIndex = 1
        Me.spd04.TitleColumnCount = 1
        Me.spd04.TitleRowCount = 2
        Me.spd04.TitleRowSelectKeepOut = True
        Me.spd04.VerticalScroll.AutoRedraw = True
        Me.spd04.VerticalScroll.Enabled = False
        Me.spd04.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd04.VerticalScroll.Name = "vScrollBar"
        Me.spd04.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd04.VerticalScroll.TabIndex = 17
        Me.spd04.VerticalScroll.Visible = False
        Me.spd04.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd04.ZebraStripeMode = True
        '
        'pnl09
        '
        Me.pnl09.Controls.Add(Me.btn12)
        Me.pnl09.Controls.Add(Me.btn09)
        Me.pnl09.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl09.Location = New System.Drawing.Point(3, 344)
        Me.pnl09.Name = "pnl09"
        Me.pnl09.Size = New System.Drawing.Size(1034, 27)
        Me.pnl09.TabIndex = 2
        '
        'btn12
        '
        Me.btn12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn12.Location = New System.Drawing.Point(816, 3)
        Me.btn12.Name = "btn12"
        Me.btn12.Size = New System.Drawing.Size(137, 23)
        Me.btn12.TabIndex = 2
        Me.btn12.Text = "先攻後攻切替え"
        Me.btn12.UseVisualStyleBackColor = True
        '
        'btn09
        '
        Me.btn09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn09.Location = New System.Drawing.Point(730, 3)
        Me.btn09.Name = "btn09"
        Me.btn09.Size = New System.Drawing.Size(80, 23)
        Me.btn09.TabIndex = 0
        Me.btn09.Text = "登録(F9)"
        Me.btn09.UseVisualStyleBackColor = True
        '
        'pnl08
        '
        Me.pnl08.Controls.Add(Me.btn07)
        Me.pnl08.Controls.Add(Me.btn08)
        Me.pnl08.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl08.Location = New System.Drawing.Point(3, 3)
        Me.pnl08.Name = "pnl08"
        Me.pnl08.Size = New System.Drawing.Size(1034, 27)
        Me.pnl08.TabIndex = 0
        '
        'btn07
        '
        Me.btn07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn07.Location = New System.Drawing.Point(0, 3)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(98, 23)
        Me.btn07.TabIndex = 1
        Me.btn07.Text = "行追加(F7)"
        Me.btn07.UseVisualStyleBackColor = True
        '
        'btn08
        '
        Me.btn08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn08.Location = New System.Drawing.Point(104, 3)
        Me.btn08.Name = "btn08"
        Me.btn08.Size = New System.Drawing.Size(98, 23)
        Me.btn08.TabIndex = 1
        Me.btn08.Text = "行削除(F8)"
        Me.btn08.UseVisualStyleBackColor = True
        '
        'btn05
        '
        Me.btn05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn05.Location = New System.Drawing.Point(483, 10)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(80, 23)
        Me.btn05.TabIndex = 1
        Me.btn05.Text = "チェック"
        Me.btn05.UseVisualStyleBackColor = True
        Me.btn05.Visible = False
        '
        'btn11
        '
        Me.btn11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn11.Location = New System.Drawing.Point(569, 10)
        Me.btn11.Name = "btn11"
        Me.btn11.Size = New System.Drawing.Size(80, 23)
        Me.btn11.TabIndex = 1
        Me.btn11.Text = "チェック"
        Me.btn11.UseVisualStyleBackColor = True
        Me.btn11.Visible = False
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl10)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1094, 670)
        Me.pnl01.TabIndex = 3
        '
        'pnl03
        '
        Me.pnl03.AutoSize = True
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 175)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.pnl03.Size = New System.Drawing.Size(1072, 447)
        Me.pnl03.TabIndex = 2
        '
        'pnl04
        '
        Me.pnl04.BackColor = System.Drawing.Color.White
        Me.pnl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl04.Controls.Add(Me.tab01)
        Me.pnl04.Controls.Add(Me.pnl05)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl04.Location = New System.Drawing.Point(0, 8)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.pnl04.Size = New System.Drawing.Size(1072, 439)
        Me.pnl04.TabIndex = 0
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.spd02)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(1072, 166)
        Me.pnl02.TabIndex = 1
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ColumnElement9.Lock = True
        ColumnElement9.Width = 210
        ColumnElement10.Lock = True
        ColumnElement12.Lock = True
        ColumnElement12.Width = 58
        ColumnElement13.Lock = True
        ColumnElement13.Width = 58
        ColumnElement14.Lock = True
        ColumnElement14.Width = 58
        ColumnElement15.Lock = True
        ColumnElement15.Width = 58
        ColumnElement16.Lock = True
        ColumnElement16.Width = 58
        ColumnElement17.Lock = True
        ColumnElement17.Width = 58
        ColumnElement18.Lock = True
        ColumnElement18.Width = 58
        ColumnElement19.Lock = True
        ColumnElement19.Width = 58
        ColumnElement20.Lock = True
        ColumnElement20.Width = 58
        ColumnElement21.Lock = True
        ColumnElement21.Width = 58
        ColumnElement22.Lock = True
        ColumnElement22.Width = 58
        ColumnElement25.Width = 0
        Me.spd01.Columns.Add(ColumnElement9)
        Me.spd01.Columns.Add(ColumnElement10)
        Me.spd01.Columns.Add(ColumnElement12)
        Me.spd01.Columns.Add(ColumnElement13)
        Me.spd01.Columns.Add(ColumnElement14)
        Me.spd01.Columns.Add(ColumnElement15)
        Me.spd01.Columns.Add(ColumnElement16)
        Me.spd01.Columns.Add(ColumnElement17)
        Me.spd01.Columns.Add(ColumnElement18)
        Me.spd01.Columns.Add(ColumnElement19)
        Me.spd01.Columns.Add(ColumnElement20)
        Me.spd01.Columns.Add(ColumnElement21)
        Me.spd01.Columns.Add(ColumnElement22)
        Me.spd01.Columns.Add(ColumnElement25)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 735
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 55)
        Me.spd01.HorizontalScroll.Maximum = 738
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(1023, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 4)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4)
        Me.spd01.Name = "spd01"
        Me.spd01.ReadOnly = True
        Me.spd01.RecordCount = 1
        RowElement4.Height = 17
        RowElement4.Lock = True
        RowElement5.Lock = True
        RowElement6.Lock = True
        Me.spd01.Rows.Add(RowElement4)
        Me.spd01.Rows.Add(RowElement5)
        Me.spd01.Rows.Add(RowElement6)
        MappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell2.Column = 0
        MappingCell2.ForeColor = System.Drawing.Color.White
        MappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell2.Row = 0
        MappingCell2.RowSpan = 1
        MappingCell2.Text = "打撃・守備"
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell3.Column = 1
        MappingCell3.ForeColor = System.Drawing.Color.White
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell3.Row = 0
        MappingCell3.RowSpan = 1
        MappingCell3.Text = "刺殺"
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell7.Column = 2
        MappingCell7.ForeColor = System.Drawing.Color.White
        MappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell7.Row = 0
        MappingCell7.RowSpan = 1
        MappingCell7.Text = "打席数"
        MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell8.Column = 3
        MappingCell8.ForeColor = System.Drawing.Color.White
        MappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell8.Row = 0
        MappingCell8.RowSpan = 1
        MappingCell8.Text = "打数"
        MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell9.Column = 4
        MappingCell9.ForeColor = System.Drawing.Color.White
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell9.Row = 0
        MappingCell9.RowSpan = 1
        MappingCell9.Text = "安打"
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell6.Column = 5
        MappingCell6.ForeColor = System.Drawing.Color.White
        MappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell6.Row = 0
        MappingCell6.RowSpan = 1
        MappingCell6.Text = "得点"
        MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell10.Column = 6
        MappingCell10.ColumnSpan = 1
        MappingCell10.ForeColor = System.Drawing.Color.White
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell10.Row = 0
        MappingCell10.Text = "犠牲打"
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell11.Column = 7
        MappingCell11.ForeColor = System.Drawing.Color.White
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell11.Row = 0
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell12.Column = 8
        MappingCell12.ForeColor = System.Drawing.Color.White
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell12.Row = 0
        MappingCell12.RowSpan = 1
        MappingCell12.Text = "四球"
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell13.Column = 9
        MappingCell13.ForeColor = System.Drawing.Color.White
        MappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell13.Row = 0
        MappingCell13.RowSpan = 1
        MappingCell13.Text = "死球"
        MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell14.Column = 10
        MappingCell14.ForeColor = System.Drawing.Color.White
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell14.Row = 0
        MappingCell14.RowSpan = 1
        MappingCell14.Text = "三振"
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell15.Column = 11
        MappingCell15.ForeColor = System.Drawing.Color.White
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.Row = 0
        MappingCell15.RowSpan = 1
        MappingCell15.Text = "本塁打"
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell16.Column = 12
        MappingCell16.ForeColor = System.Drawing.Color.White
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell16.Row = 0
        MappingCell16.RowSpan = 1
        MappingCell16.Text = "打撃妨害"
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell17.Column = 13
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell17.Row = 0
        MappingCell17.Text = "残塁"
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell18.Column = 0
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell18.Row = 1
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell19.Column = 1
        MappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell19.Row = 1
        MappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell20.Column = 2
        MappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell20.Row = 1
        MappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell21.Column = 3
        MappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell21.Row = 1
        MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell22.Column = 4
        MappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell22.Row = 1
        MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell23.Column = 5
        MappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell23.Row = 1
        MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell25.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell25.Column = 6
        MappingCell25.ForeColor = System.Drawing.Color.White
        MappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell25.Row = 1
        MappingCell25.Text = "バント"
        MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell26.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell26.Column = 7
        MappingCell26.ForeColor = System.Drawing.Color.White
        MappingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell26.Row = 1
        MappingCell26.Text = "フライ"
        MappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell27.Column = 8
        MappingCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell27.Row = 1
        MappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell28.Column = 9
        MappingCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell28.Row = 1
        MappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell29.Column = 10
        MappingCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell29.Row = 1
        MappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell30.Column = 11
        MappingCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell30.Row = 1
        MappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell31.Column = 12
        MappingCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell31.Row = 1
        MappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell32.Column = 13
        MappingCell32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell32.Row = 1
        MappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell33.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell33.Column = 0
        MappingCell33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell33.Row = 2
        MappingCell33.TabStop = False
        MappingCell33.Text = "先攻チーム先攻チーム先攻チーム"
        MappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell34.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell34.Column = 1
        MappingCell34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell34.MappingName = "COL1"
        MappingCell34.Row = 2
        MappingCell34.TabStop = False
        MappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell35.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell35.Column = 2
        MappingCell35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell35.MappingName = "COL2"
        MappingCell35.Row = 2
        MappingCell35.TabStop = False
        MappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell36.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell36.Column = 3
        MappingCell36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell36.MappingName = "COL3"
        MappingCell36.Row = 2
        MappingCell36.TabStop = False
        MappingCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell37.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell37.Column = 4
        MappingCell37.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell37.MappingName = "COL4"
        MappingCell37.Row = 2
        MappingCell37.TabStop = False
        MappingCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell38.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell38.Column = 5
        MappingCell38.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell38.MappingName = "COL5"
        MappingCell38.Row = 2
        MappingCell38.TabStop = False
        MappingCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell39.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell39.Column = 6
        MappingCell39.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell39.MappingName = "COL6"
        MappingCell39.Row = 2
        MappingCell39.TabStop = False
        MappingCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell40.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell40.Column = 7
        MappingCell40.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell40.MappingName = "COL7"
        MappingCell40.Row = 2
        MappingCell40.TabStop = False
        MappingCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell41.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell41.Column = 8
        MappingCell41.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell41.MappingName = "COL8"
        MappingCell41.Row = 2
        MappingCell41.TabStop = False
        MappingCell41.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell43.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell43.Column = 9
        MappingCell43.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell43.MappingName = "COL9"
        MappingCell43.Row = 2
        MappingCell43.TabStop = False
        MappingCell43.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell44.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell44.Column = 10
        MappingCell44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell44.MappingName = "COL10"
        MappingCell44.Row = 2
        MappingCell44.TabStop = False
        MappingCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell45.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell45.Column = 11
        MappingCell45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell45.MappingName = "COL11"
        MappingCell45.Row = 2
        MappingCell45.TabStop = False
        MappingCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell46.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        MappingCell46.Column = 12
        MappingCell46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell46.MappingName = "COL12"
        MappingCell46.Row = 2
        MappingCell46.TabStop = False
        MappingCell46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell47.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell47.Column = 13
        MappingCell47.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell47.MappingName = "COL13"
        MappingCell47.Row = 2
        MappingCell47.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(MappingCell2)
        Me.spd01.SettingCells.Add(MappingCell3)
        Me.spd01.SettingCells.Add(MappingCell7)
        Me.spd01.SettingCells.Add(MappingCell8)
        Me.spd01.SettingCells.Add(MappingCell9)
        Me.spd01.SettingCells.Add(MappingCell6)
        Me.spd01.SettingCells.Add(MappingCell10)
        Me.spd01.SettingCells.Add(MappingCell11)
        Me.spd01.SettingCells.Add(MappingCell12)
        Me.spd01.SettingCells.Add(MappingCell13)
        Me.spd01.SettingCells.Add(MappingCell14)
        Me.spd01.SettingCells.Add(MappingCell15)
        Me.spd01.SettingCells.Add(MappingCell16)
        Me.spd01.SettingCells.Add(MappingCell17)
        Me.spd01.SettingCells.Add(MappingCell18)
        Me.spd01.SettingCells.Add(MappingCell19)
        Me.spd01.SettingCells.Add(MappingCell20)
        Me.spd01.SettingCells.Add(MappingCell21)
        Me.spd01.SettingCells.Add(MappingCell22)
        Me.spd01.SettingCells.Add(MappingCell23)
        Me.spd01.SettingCells.Add(MappingCell25)
        Me.spd01.SettingCells.Add(MappingCell26)
        Me.spd01.SettingCells.Add(MappingCell27)
        Me.spd01.SettingCells.Add(MappingCell28)
        Me.spd01.SettingCells.Add(MappingCell29)
        Me.spd01.SettingCells.Add(MappingCell30)
        Me.spd01.SettingCells.Add(MappingCell31)
        Me.spd01.SettingCells.Add(MappingCell32)
        Me.spd01.SettingCells.Add(MappingCell33)
        Me.spd01.SettingCells.Add(MappingCell34)
        Me.spd01.SettingCells.Add(MappingCell35)
        Me.spd01.SettingCells.Add(MappingCell36)
        Me.spd01.SettingCells.Add(MappingCell37)
        Me.spd01.SettingCells.Add(MappingCell38)
        Me.spd01.SettingCells.Add(MappingCell39)
        Me.spd01.SettingCells.Add(MappingCell40)
        Me.spd01.SettingCells.Add(MappingCell41)
        Me.spd01.SettingCells.Add(MappingCell43)
        Me.spd01.SettingCells.Add(MappingCell44)
        Me.spd01.SettingCells.Add(MappingCell45)
        Me.spd01.SettingCells.Add(MappingCell46)
        Me.spd01.SettingCells.Add(MappingCell47)
        Me.spd01.Size = New System.Drawing.Size(1044, 76)
        Me.spd01.TabIndex = 0
        Me.spd01.TabStop = False
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 2
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.LargeChange = 17
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(1023, 0)
        Me.spd01.VerticalScroll.Maximum = 18
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 55)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        '
        'spd02
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    End Sub

End Class
