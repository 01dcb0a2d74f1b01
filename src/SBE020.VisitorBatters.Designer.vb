Partial Class SBE020
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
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
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim RowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        SplitContainer6.Size = New System.Drawing.Size(407, 585)
        SplitContainer6.SplitterDistance = 322
        SplitContainer6.TabIndex = 0
        '
        'spdFBatter
        '
        spdFBatter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        spdFBatter.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Down

        spdFBatter.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Up
        ColumnElement1.Lock = True
        ColumnElement1.Width = 25
        ColumnElement2.Lock = True
        ColumnElement2.Visible = False
        ColumnElement2.Width = 0
        ColumnElement3.Lock = True
        ColumnElement3.Width = 25
        ColumnElement4.Lock = True
        ColumnElement4.Width = 25
        ColumnElement5.Lock = True
        ColumnElement5.Visible = False
        ColumnElement5.Width = 0
        ColumnElement6.Lock = True
        ColumnElement6.Width = 170
        ColumnElement7.Lock = True
        ColumnElement7.Width = 40
        ColumnElement8.Lock = True
        ColumnElement8.Visible = False
        ColumnElement8.Width = 0
        ColumnElement9.Lock = True
        ColumnElement9.Width = 40
        ColumnElement10.Lock = True
        ColumnElement10.Width = 40
        ColumnElement11.Lock = True
        ColumnElement11.Width = 40
        ColumnElement12.Lock = True
        ColumnElement12.Width = 40
        spdFBatter.Columns.Add(ColumnElement1)
        spdFBatter.Columns.Add(ColumnElement2)
        spdFBatter.Columns.Add(ColumnElement3)
        spdFBatter.Columns.Add(ColumnElement4)
        spdFBatter.Columns.Add(ColumnElement5)
        spdFBatter.Columns.Add(ColumnElement6)
        spdFBatter.Columns.Add(ColumnElement7)
        spdFBatter.Columns.Add(ColumnElement8)
        spdFBatter.Columns.Add(ColumnElement9)
        spdFBatter.Columns.Add(ColumnElement10)
        spdFBatter.Columns.Add(ColumnElement11)
        spdFBatter.Columns.Add(ColumnElement12)
        spdFBatter.DisabledForeColor = System.Drawing.SystemColors.Control
        spdFBatter.Dock = System.Windows.Forms.DockStyle.Fill
        spdFBatter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        spdFBatter.HorizontalScroll.AutoRedraw = True
        spdFBatter.HorizontalScroll.Cursor = System.Windows.Forms.Cursors.Default
        spdFBatter.HorizontalScroll.Enabled = True
        spdFBatter.HorizontalScroll.LargeChange = 378
        spdFBatter.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        spdFBatter.HorizontalScroll.Maximum = 420
        spdFBatter.HorizontalScroll.Name = "hScrollBar"
        spdFBatter.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        spdFBatter.HorizontalScroll.TabIndex = 16
        spdFBatter.HorizontalScroll.Visible = False
        spdFBatter.Location = New System.Drawing.Point(0, 60)
        spdFBatter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        spdFBatter.Name = "spdFBatter"
        spdFBatter.RecordCount = 1
        RowElement1.Height = 35
        RowElement1.Lock = True
        RowElement2.Lock = True
        spdFBatter.Rows.Add(RowElement1)
        spdFBatter.Rows.Add(RowElement2)
        MappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell1.Column = 0
        MappingCell1.ForeColor = System.Drawing.Color.White
        MappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell1.Row = 0
        MappingCell1.Text = "選択"
        MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell2.Column = 1
        MappingCell2.ForeColor = System.Drawing.Color.White
        MappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell2.Row = 0
        MappingCell2.Text = "ROW_NUM"
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell3.Column = 2
        MappingCell3.ForeColor = System.Drawing.Color.White
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell3.Row = 0
        MappingCell3.Text = "打順"
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell4.Column = 3
        MappingCell4.ForeColor = System.Drawing.Color.White
        MappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell4.Row = 0
        MappingCell4.Text = "先発"
        MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell5.Column = 4
        MappingCell5.ForeColor = System.Drawing.Color.White
        MappingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell5.Row = 0
        MappingCell5.Text = "検索"
        MappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell6.Column = 5
        MappingCell6.ForeColor = System.Drawing.Color.White
        MappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell6.Row = 0
        MappingCell6.Text = "氏名"
        MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell7.Column = 6
        MappingCell7.ForeColor = System.Drawing.Color.White
        MappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell7.Row = 0
        MappingCell7.Text = "背番号"
        MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell8.Column = 7
        MappingCell8.ForeColor = System.Drawing.Color.White
        MappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell8.Row = 0
        MappingCell8.Text = "通算打率"
        MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell9.Column = 8
        MappingCell9.ForeColor = System.Drawing.Color.White
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell9.Row = 0
        MappingCell9.Text = "守備1"
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell10.Column = 9
        MappingCell10.ForeColor = System.Drawing.Color.White
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell10.Row = 0
        MappingCell10.Text = "守備2"
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell11.Column = 10
        MappingCell11.ForeColor = System.Drawing.Color.White
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell11.Row = 0
        MappingCell11.Text = "守備3"
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell12.Column = 11
        MappingCell12.ForeColor = System.Drawing.Color.White
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell12.Row = 0
        MappingCell12.Text = "END"
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell13.Column = 0
        MappingCell13.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        MappingCell13.Edit = True
        MappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell13.MappingName = "SELECT"
        MappingCell13.Row = 1
        MappingCell13.Text = "False"
        MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell14.Column = 1
        MappingCell14.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Text
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell14.MappingName = "ROW_NUM"
        MappingCell14.Row = 1
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell15.Column = 2
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.MappingName = "ORDER"
        MappingCell15.Row = 1
        MappingCell15.TabStop = False
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell16.Column = 3
        MappingCell16.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell16.MappingName = "STARTING"
        MappingCell16.MaxLength = 2
        MappingCell16.Row = 1
        MappingCell16.Text = "False"
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell17.Column = 4
        MappingCell17.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell17.MaxLength = 32672
        MappingCell17.Row = 1
        MappingCell17.TabStop = False
        MappingCell17.Text = "検索"
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell18.Column = 5
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell18.MappingName = "PLAYER_NM"
        MappingCell18.Row = 1
        MappingCell18.TabStop = False
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell19.Column = 6
        MappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell19.MappingName = "PLAYER_NUM"
        MappingCell19.Row = 1
        MappingCell19.TabStop = False
        MappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell20.Column = 7
        MappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell20.MappingName = "BATTING_AVE"
        MappingCell20.Row = 1
        MappingCell20.TabStop = False
        MappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell21.Column = 8
        MappingCell21.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Half
        MappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell21.MappingName = "POSI_1"
        MappingCell21.Row = 1
        MappingCell21.TabStop = False
        MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell22.Column = 9
        MappingCell22.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Half
        MappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell22.MappingName = "POSI_2"
        MappingCell22.Row = 1
        MappingCell22.TabStop = False
        MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell23.Column = 10
        MappingCell23.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Half
        MappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell23.MappingName = "POSI_3"
        MappingCell23.Row = 1
        MappingCell23.TabStop = False
        MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell24.Column = 11
        MappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell24.MappingName = "POSI_4"
        MappingCell24.Row = 1
        MappingCell24.TabStop = False
        MappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spdFBatter.SettingCells.Add(MappingCell1)
        spdFBatter.SettingCells.Add(MappingCell2)
        spdFBatter.SettingCells.Add(MappingCell3)
        spdFBatter.SettingCells.Add(MappingCell4)
        spdFBatter.SettingCells.Add(MappingCell5)
        spdFBatter.SettingCells.Add(MappingCell6)
        spdFBatter.SettingCells.Add(MappingCell7)
        spdFBatter.SettingCells.Add(MappingCell8)
        spdFBatter.SettingCells.Add(MappingCell9)
        spdFBatter.SettingCells.Add(MappingCell10)
        spdFBatter.SettingCells.Add(MappingCell11)
        spdFBatter.SettingCells.Add(MappingCell12)
        spdFBatter.SettingCells.Add(MappingCell13)
        spdFBatter.SettingCells.Add(MappingCell14)
        spdFBatter.SettingCells.Add(MappingCell15)
        spdFBatter.SettingCells.Add(MappingCell16)
        spdFBatter.SettingCells.Add(MappingCell17)
        spdFBatter.SettingCells.Add(MappingCell18)
        spdFBatter.SettingCells.Add(MappingCell19)
        spdFBatter.SettingCells.Add(MappingCell20)
        spdFBatter.SettingCells.Add(MappingCell21)
        spdFBatter.SettingCells.Add(MappingCell22)
        spdFBatter.SettingCells.Add(MappingCell23)
        spdFBatter.SettingCells.Add(MappingCell24)
        spdFBatter.Size = New System.Drawing.Size(407, 262)
        spdFBatter.TabIndex = 14
        spdFBatter.TabStop = False
        spdFBatter.TitleColumnCount = 1
        spdFBatter.TitleRowCount = 1
        spdFBatter.TitleRowSelectKeepOut = True
        spdFBatter.VerticalScroll.AutoRedraw = True
        spdFBatter.VerticalScroll.Enabled = False
        spdFBatter.VerticalScroll.LargeChange = 1
        spdFBatter.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        spdFBatter.VerticalScroll.Maximum = 18
        spdFBatter.VerticalScroll.Name = "vScrollBar"
        spdFBatter.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        spdFBatter.VerticalScroll.TabIndex = 17
        spdFBatter.VerticalScroll.Visible = False
        spdFBatter.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        spdFBatter.ZebraStripeMode = True
        '
        'Panel1
        '
        Panel1.Controls.Add(Me.btnDownFBatter)
        Panel1.Controls.Add(Me.btnUpFBatter)
        Panel1.Controls.Add(Me.btnDelFBatter)
        Panel1.Controls.Add(Me.btnAddFBatter)
        Panel1.Controls.Add(Me.txtFBatter)
        Panel1.Controls.Add(Me.FxLabel6)
        Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Panel1.Location = New System.Drawing.Point(0, 0)
        Panel1.Name = "Panel1"
        Panel1.Size = New System.Drawing.Size(407, 60)
        Panel1.TabIndex = 0
        '
        'btnDownFBatter
        '
        Me.btnDownFBatter.Location = New System.Drawing.Point(126, 5)
        Me.btnDownFBatter.Name = "btnDownFBatter"
        Me.btnDownFBatter.Size = New System.Drawing.Size(27, 21)
        Me.btnDownFBatter.TabIndex = 33
        Me.btnDownFBatter.TabStop = False
        Me.btnDownFBatter.Text = "▼"
        Me.btnDownFBatter.UseVisualStyleBackColor = True

        '
        'btnUpFBatter
        '
        Me.btnUpFBatter.Location = New System.Drawing.Point(93, 5)
        Me.btnUpFBatter.Name = "btnUpFBatter"
        Me.btnUpFBatter.Size = New System.Drawing.Size(27, 21)
        Me.btnUpFBatter.TabIndex = 32
        Me.btnUpFBatter.TabStop = False
        Me.btnUpFBatter.Text = "▲"
        Me.btnUpFBatter.UseVisualStyleBackColor = True

        '
        'btnDelFBatter
        '
        Me.btnDelFBatter.Location = New System.Drawing.Point(281, 7)
        Me.btnDelFBatter.Name = "btnDelFBatter"
        Me.btnDelFBatter.Size = New System.Drawing.Size(67, 21)
        Me.btnDelFBatter.TabIndex = 35
        Me.btnDelFBatter.TabStop = False
        Me.btnDelFBatter.Text = "行削除"
        Me.btnDelFBatter.UseVisualStyleBackColor = True

        '
        'btnAddFBatter
        '
        Me.btnAddFBatter.Location = New System.Drawing.Point(197, 7)
        Me.btnAddFBatter.Name = "btnAddFBatter"
        Me.btnAddFBatter.Size = New System.Drawing.Size(67, 21)
        Me.btnAddFBatter.TabIndex = 34
        Me.btnAddFBatter.TabStop = False
        Me.btnAddFBatter.Text = "行追加"
        Me.btnAddFBatter.UseVisualStyleBackColor = True

        '
        'txtFBatter
        '
        Me.txtFBatter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFBatter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFBatter.Location = New System.Drawing.Point(3, 32)
        Me.txtFBatter.Name = "txtFBatter"
        Me.txtFBatter.ReadOnly = True
        Me.txtFBatter.Size = New System.Drawing.Size(371, 22)
        Me.txtFBatter.TabIndex = 60
        Me.txtFBatter.TabStop = False

        '
        'FxLabel6
        '
        Me.FxLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel6.ForeColor = System.Drawing.Color.White
        Me.FxLabel6.ItemHeadline = True
        Me.FxLabel6.Location = New System.Drawing.Point(0, 4)
        Me.FxLabel6.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel6.Name = "FxLabel6"
        Me.FxLabel6.Size = New System.Drawing.Size(86, 22)
        Me.FxLabel6.TabIndex = 59
        Me.FxLabel6.Tag = "title"
        Me.FxLabel6.Text = "打者一覧"
        Me.FxLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel6.UseMnemonic = False
        '
        'spdFPitcher
        '
        spdFPitcher.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        spdFPitcher.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Down
        spdFPitcher.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Up
        spdFPitcher.CellValueChangeEventRaiseByCode = True
        ColumnElement13.Lock = True
        ColumnElement13.Width = 25
        ColumnElement14.Lock = True
        ColumnElement14.Width = 25
        ColumnElement15.Lock = True
        ColumnElement15.Visible = False
        ColumnElement15.Width = 0
        ColumnElement16.Lock = True
        ColumnElement16.Width = 170
        ColumnElement17.Lock = True
        ColumnElement17.Width = 40
        ColumnElement18.Lock = True
        ColumnElement18.Width = 40
        ColumnElement19.Lock = True
        ColumnElement19.Width = 50
        ColumnElement20.Lock = True
        ColumnElement20.Width = 40
        ColumnElement21.Lock = True
        ColumnElement21.Width = 40
        ColumnElement22.Lock = True
        ColumnElement22.Width = 40
        ColumnElement23.Lock = True
        ColumnElement23.Width = 40
        ColumnElement24.Lock = True
        ColumnElement24.Visible = False
        ColumnElement24.Width = 0
        spdFPitcher.Columns.Add(ColumnElement13)
        spdFPitcher.Columns.Add(ColumnElement14)
        spdFPitcher.Columns.Add(ColumnElement15)
        spdFPitcher.Columns.Add(ColumnElement16)
        spdFPitcher.Columns.Add(ColumnElement17)
        spdFPitcher.Columns.Add(ColumnElement18)
        spdFPitcher.Columns.Add(ColumnElement19)
        spdFPitcher.Columns.Add(ColumnElement20)
        spdFPitcher.Columns.Add(ColumnElement21)
        spdFPitcher.Columns.Add(ColumnElement22)
        spdFPitcher.Columns.Add(ColumnElement23)
        spdFPitcher.Columns.Add(ColumnElement24)
        spdFPitcher.DisabledForeColor = System.Drawing.SystemColors.Control
        spdFPitcher.Dock = System.Windows.Forms.DockStyle.Fill
        spdFPitcher.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        spdFPitcher.HorizontalScroll.AutoRedraw = True
        spdFPitcher.HorizontalScroll.Enabled = True
        spdFPitcher.HorizontalScroll.LargeChange = 378
        spdFPitcher.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        spdFPitcher.HorizontalScroll.Maximum = 485
        spdFPitcher.HorizontalScroll.Name = "hScrollBar"
        spdFPitcher.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        spdFPitcher.HorizontalScroll.TabIndex = 16
        spdFPitcher.HorizontalScroll.Visible = False
        spdFPitcher.Location = New System.Drawing.Point(0, 51)
        spdFPitcher.LockedDraw = False
        spdFPitcher.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        spdFPitcher.Name = "spdFPitcher"
        spdFPitcher.RecordCount = 1
        RowElement3.Height = 35
        RowElement3.Lock = True
        RowElement4.Lock = True
        spdFPitcher.Rows.Add(RowElement3)
        spdFPitcher.Rows.Add(RowElement4)
        spdFPitcher.SelectReleaseEnable = False
    End Sub

End Class
