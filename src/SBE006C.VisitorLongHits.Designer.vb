Partial Public Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    '''<summary>
    ''' デザイナサポートに必要なメソッドです。
    ''' コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'vScrollBarのプロパティを設定します
        '
        Me.spd05.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd05.VerticalScroll.Name = "vScrollBar"
        Me.spd05.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd05.VerticalScroll.TabIndex = 17
        Me.spd05.VerticalScroll.Visible = False
        Me.spd05.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd05.ZebraStripeMode = True
        '
        'lbl07のプロパティを設定します
        '
        Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.White
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(3, 233)
        Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl07.Size = New System.Drawing.Size(100, 22)
        Me.lbl07.TabIndex = 8
        Me.lbl07.Tag = "title"
        Me.lbl07.Text = "本塁打"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl07.UseMnemonic = False
        '
        'spd04のプロパティを設定します
        '
        Me.spd04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd04.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd04.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        Dim FxColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        FxColumnElement1.Lock = True
        FxColumnElement1.Width = 25
        FxColumnElement2.Lock = True
        FxColumnElement2.Width = 201
        FxColumnElement3.Lock = True
        FxColumnElement3.Width = 33
        FxColumnElement4.Lock = True
        FxColumnElement4.Width = 0
        FxColumnElement5.Lock = True
        FxColumnElement5.Width = 0
        FxColumnElement6.Lock = True
        FxColumnElement6.Width = 0
        FxColumnElement7.Lock = True
        FxColumnElement7.Width = 33
        Me.spd04.Columns.Add(FxColumnElement1)
        Me.spd04.Columns.Add(FxColumnElement2)
        Me.spd04.Columns.Add(FxColumnElement3)
        Me.spd04.Columns.Add(FxColumnElement4)
        Me.spd04.Columns.Add(FxColumnElement5)
        Me.spd04.Columns.Add(FxColumnElement6)
        Me.spd04.Columns.Add(FxColumnElement7)
        Me.spd04.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd04.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'hScrollBarのプロパティを設定します
        '
        Me.spd04.HorizontalScroll.AutoRedraw = True
        Me.spd04.HorizontalScroll.Enabled = False
        Me.spd04.HorizontalScroll.LargeChange = 285
        Me.spd04.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd04.HorizontalScroll.Maximum = 291
        Me.spd04.HorizontalScroll.Name = "hScrollBar"
        Me.spd04.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd04.HorizontalScroll.TabIndex = 16
        Me.spd04.HorizontalScroll.Visible = False
        Me.spd04.Location = New System.Drawing.Point(3, 255)
        Me.spd04.Margin = New System.Windows.Forms.Padding(4, 4, 1, 4)
        Me.spd04.Name = "spd04"
        Me.spd04.NumberingMapItem = "No"
        Me.spd04.RecordCount = 1
        Dim FxRowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxRowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        FxRowElement1.Height = 23
        FxRowElement1.Lock = True
        FxRowElement2.Height = 23
        FxRowElement2.Lock = True
        Me.spd04.Rows.Add(FxRowElement1)
        Me.spd04.Rows.Add(FxRowElement2)
        Dim FxMappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        FxMappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell1.Column = 0
        FxMappingCell1.ForeColor = System.Drawing.Color.White
        FxMappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell1.Row = 0
        FxMappingCell1.Text = "No"
        FxMappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell2.Column = 1
        FxMappingCell2.ForeColor = System.Drawing.Color.White
        FxMappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell2.Row = 0
        FxMappingCell2.Text = "選手名称"
        FxMappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell3.Column = 2
        FxMappingCell3.ForeColor = System.Drawing.Color.White
        FxMappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell3.Row = 0
        FxMappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell4.Column = 3
        FxMappingCell4.ForeColor = System.Drawing.Color.White
        FxMappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell4.Row = 0
        FxMappingCell4.Text = "背番号"
        FxMappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell5.Column = 4
        FxMappingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell5.Row = 0
        FxMappingCell5.Text = "回数"
        FxMappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell6.Column = 5
        FxMappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell6.Row = 0
        FxMappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell7.Column = 6
        FxMappingCell7.ForeColor = System.Drawing.Color.White
        FxMappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell7.Row = 0
        FxMappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell8.Column = 0
        FxMappingCell8.ForeColor = System.Drawing.Color.White
        FxMappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell8.MappingName = "No"
        FxMappingCell8.Row = 1
        FxMappingCell8.TabStop = False
        FxMappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell9.Column = 1
        FxMappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell9.MappingName = "PLAYER_NM_DSP"
        FxMappingCell9.Row = 1
        FxMappingCell9.TabStop = False
        FxMappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell10.Column = 2
        FxMappingCell10.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxMappingCell10.Edit = True
        FxMappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell10.Row = 1
        FxMappingCell10.Text = "検索"
        FxMappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell11.Column = 3
        FxMappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell11.MappingName = "BACK_NO"
        FxMappingCell11.Row = 1
        FxMappingCell11.TabStop = False
        FxMappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell12.Column = 4
        FxMappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell12.MappingName = "KAISU"
        FxMappingCell12.Row = 1
        FxMappingCell12.TabStop = False
        FxMappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell13.Column = 5
        FxMappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell13.MappingName = "PLAYER_NM"
        FxMappingCell13.Row = 1
        FxMappingCell13.TabStop = False
        FxMappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell14.Column = 6
        FxMappingCell14.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxMappingCell14.Edit = True
        FxMappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell14.Row = 1
        FxMappingCell14.Text = "削除"
        FxMappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd04.SettingCells.Add(FxMappingCell1)
        Me.spd04.SettingCells.Add(FxMappingCell2)
        Me.spd04.SettingCells.Add(FxMappingCell3)
        Me.spd04.SettingCells.Add(FxMappingCell4)
        Me.spd04.SettingCells.Add(FxMappingCell5)
        Me.spd04.SettingCells.Add(FxMappingCell6)
        Me.spd04.SettingCells.Add(FxMappingCell7)
        Me.spd04.SettingCells.Add(FxMappingCell8)
        Me.spd04.SettingCells.Add(FxMappingCell9)
        Me.spd04.SettingCells.Add(FxMappingCell10)
        Me.spd04.SettingCells.Add(FxMappingCell11)
        Me.spd04.SettingCells.Add(FxMappingCell12)
        Me.spd04.SettingCells.Add(FxMappingCell13)
        Me.spd04.SettingCells.Add(FxMappingCell14)
        Me.spd04.Size = New System.Drawing.Size(314, 202)
        Me.spd04.TabIndex = 11
        Me.spd04.TitleColumnCount = 1
        Me.spd04.TitleRowCount = 1
        Me.spd04.TitleRowSelectKeepOut = True
        '
        'vScrollBarのプロパティを設定します
        '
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
        'lbl08のプロパティを設定します
        '
        Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.White
        Me.lbl08.ItemHeadline = True
        Me.lbl08.Location = New System.Drawing.Point(322, 233)
        Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl08.Size = New System.Drawing.Size(100, 22)
        Me.lbl08.TabIndex = 12
        Me.lbl08.Tag = "title"
        Me.lbl08.Text = "三塁打"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl08.UseMnemonic = False
        '
        'spd03のプロパティを設定します
        '
        Me.spd03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd03.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd03.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        Dim FxColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        FxColumnElement8.Lock = True
        FxColumnElement8.Width = 25
        FxColumnElement9.Lock = True
        FxColumnElement9.Width = 160
        FxColumnElement10.Lock = True
        FxColumnElement10.Width = 33
        FxColumnElement11.Lock = True
        FxColumnElement11.Width = 0
        FxColumnElement12.Lock = True
        FxColumnElement12.Width = 33
        Me.spd03.Columns.Add(FxColumnElement8)
        Me.spd03.Columns.Add(FxColumnElement9)
        Me.spd03.Columns.Add(FxColumnElement10)
        Me.spd03.Columns.Add(FxColumnElement11)
        Me.spd03.Columns.Add(FxColumnElement12)
        Me.spd03.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'hScrollBarのプロパティを設定します
        '
        Me.spd03.HorizontalScroll.AutoRedraw = True
        Me.spd03.HorizontalScroll.Enabled = False
        Me.spd03.HorizontalScroll.LargeChange = 185
        Me.spd03.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd03.HorizontalScroll.Maximum = 200
        Me.spd03.HorizontalScroll.Name = "hScrollBar"
        Me.spd03.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd03.HorizontalScroll.TabIndex = 16
        Me.spd03.HorizontalScroll.Visible = False
        Me.spd03.Location = New System.Drawing.Point(348, 27)
        Me.spd03.Margin = New System.Windows.Forms.Padding(4, 4, 1, 4)
        Me.spd03.Name = "spd03"
        Me.spd03.NumberingMapItem = "No"
        Me.spd03.RecordCount = 1
        Dim FxRowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxRowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        FxRowElement3.Height = 23
        FxRowElement3.Lock = True
        FxRowElement4.Height = 23
        FxRowElement4.Lock = True
        Me.spd03.Rows.Add(FxRowElement3)
        Me.spd03.Rows.Add(FxRowElement4)
        Dim FxMappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        FxMappingCell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell16.Column = 0
        FxMappingCell16.ForeColor = System.Drawing.Color.White
        FxMappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell16.Row = 0
        FxMappingCell16.Text = "No"
        FxMappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell17.Column = 1
        FxMappingCell17.ForeColor = System.Drawing.Color.White
        FxMappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell17.Row = 0
        FxMappingCell17.Text = "選手名称"
        FxMappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell18.Column = 2
        FxMappingCell18.ForeColor = System.Drawing.Color.White
        FxMappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell18.Row = 0
        FxMappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell19.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell19.Column = 3
        FxMappingCell19.ForeColor = System.Drawing.Color.White
        FxMappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell19.Row = 0
        FxMappingCell19.Text = "背番号"
        FxMappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell20.Column = 4
        FxMappingCell20.ForeColor = System.Drawing.Color.White
        FxMappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell20.Row = 0
        FxMappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell21.Column = 0
        FxMappingCell21.ForeColor = System.Drawing.Color.White
        FxMappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell21.MappingName = "No"
        FxMappingCell21.Row = 1
        FxMappingCell21.TabStop = False
        FxMappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell22.Column = 1
        FxMappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell22.MappingName = "PLAYER_NM"
        FxMappingCell22.Row = 1
        FxMappingCell22.TabStop = False
        FxMappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell23.Column = 2
        FxMappingCell23.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxMappingCell23.Edit = True
        FxMappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell23.Row = 1
        FxMappingCell23.Text = "検索"
        FxMappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell24.Column = 3
        FxMappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell24.MappingName = "BACK_NO"
        FxMappingCell24.Row = 1
        FxMappingCell24.TabStop = False
        FxMappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell25.Column = 4
        FxMappingCell25.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxMappingCell25.Edit = True
        FxMappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell25.Row = 1
        FxMappingCell25.Text = "削除"
        FxMappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd03.SettingCells.Add(FxMappingCell16)
        Me.spd03.SettingCells.Add(FxMappingCell17)
        Me.spd03.SettingCells.Add(FxMappingCell18)
        Me.spd03.SettingCells.Add(FxMappingCell19)
        Me.spd03.SettingCells.Add(FxMappingCell20)
        Me.spd03.SettingCells.Add(FxMappingCell21)
        Me.spd03.SettingCells.Add(FxMappingCell22)
        Me.spd03.SettingCells.Add(FxMappingCell23)
        Me.spd03.SettingCells.Add(FxMappingCell24)
        Me.spd03.SettingCells.Add(FxMappingCell25)
        Me.spd03.Size = New System.Drawing.Size(273, 202)
        Me.spd03.TabIndex = 7
        Me.spd03.TitleColumnCount = 1
        Me.spd03.TitleRowCount = 1
        Me.spd03.TitleRowSelectKeepOut = True
        '
        'vScrollBarのプロパティを設定します
        '
        Me.spd03.VerticalScroll.AutoRedraw = True
        Me.spd03.VerticalScroll.Enabled = False
        Me.spd03.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd03.VerticalScroll.Name = "vScrollBar"
        Me.spd03.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd03.VerticalScroll.TabIndex = 17
        Me.spd03.VerticalScroll.Visible = False
        Me.spd03.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd03.ZebraStripeMode = True
        '
        'lbl09のプロパティを設定します
        '
        Me.lbl09.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09.ForeColor = System.Drawing.Color.White
        Me.lbl09.ItemHeadline = True
        Me.lbl09.Location = New System.Drawing.Point(641, 233)
        Me.lbl09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl09.Size = New System.Drawing.Size(100, 22)
        Me.lbl09.TabIndex = 16
        Me.lbl09.Tag = "title"
        Me.lbl09.Text = "二塁打"
        Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl09.UseMnemonic = False
        '
        'spd02のプロパティを設定します
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd02.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Up
        Dim FxColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        FxColumnElement13.Lock = True
        FxColumnElement13.Width = 25
        FxColumnElement14.Lock = True
        FxColumnElement14.Width = 66
        FxColumnElement15.Lock = True
        FxColumnElement15.Width = 160
        FxColumnElement16.Lock = True
        FxColumnElement16.Width = 33
        FxColumnElement17.Lock = True
        FxColumnElement17.Width = 0
        FxColumnElement18.Lock = True
        FxColumnElement18.Width = 33
        Me.spd02.Columns.Add(FxColumnElement13)
        Me.spd02.Columns.Add(FxColumnElement14)
        Me.spd02.Columns.Add(FxColumnElement15)
        Me.spd02.Columns.Add(FxColumnElement16)
        Me.spd02.Columns.Add(FxColumnElement17)
        Me.spd02.Columns.Add(FxColumnElement18)
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        '
        'hScrollBarのプロパティを設定します
        '
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.LargeChange = 266
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd02.HorizontalScroll.Maximum = 280
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = False
        Me.spd02.Location = New System.Drawing.Point(3, 27)
        Me.spd02.Margin = New System.Windows.Forms.Padding(4, 4, 1, 4)
        Me.spd02.Name = "spd02"
        Me.spd02.NumberingMapItem = "No"
        Me.spd02.RecordCount = 1
        Dim FxRowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxRowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        FxRowElement5.Height = 23
        FxRowElement5.Lock = True
        FxRowElement6.Height = 23
        FxRowElement6.Lock = True
        Me.spd02.Rows.Add(FxRowElement5)
        Me.spd02.Rows.Add(FxRowElement6)
        Dim FxMappingCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxMappingCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        FxMappingCell29.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell29.Column = 0
        FxMappingCell29.ForeColor = System.Drawing.Color.White
        FxMappingCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell29.Row = 0
        FxMappingCell29.Text = "No"
        FxMappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell30.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell30.Column = 1
        FxMappingCell30.ForeColor = System.Drawing.Color.White
        FxMappingCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell30.Row = 0
        FxMappingCell30.Text = "勝/敗投手"
        FxMappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell31.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell31.Column = 2
        FxMappingCell31.ForeColor = System.Drawing.Color.White
        FxMappingCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell31.Row = 0
        FxMappingCell31.Text = "選手名称"
        FxMappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell32.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell32.Column = 3
        FxMappingCell32.ForeColor = System.Drawing.Color.White
        FxMappingCell32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell32.Row = 0
        FxMappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell33.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell33.Column = 4
        FxMappingCell33.ForeColor = System.Drawing.Color.White
        FxMappingCell33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell33.Row = 0
        FxMappingCell33.Text = "背番号"
        FxMappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell34.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell34.Column = 5
        FxMappingCell34.ForeColor = System.Drawing.Color.White
        FxMappingCell34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell34.Row = 0
        FxMappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell35.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxMappingCell35.Column = 0
        FxMappingCell35.ForeColor = System.Drawing.Color.White
        FxMappingCell35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell35.MappingName = "No"
        FxMappingCell35.Row = 1
        FxMappingCell35.TabStop = False
        FxMappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell36.Column = 1
        FxMappingCell36.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.TextMaster
        FxMappingCell36.DisplayMember = "ITEM"
        FxMappingCell36.Edit = True
        FxMappingCell36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell36.MappingName = "SHOHAI"
        FxMappingCell36.Row = 1
        FxMappingCell36.ValueMember = "VALUE"
        FxMappingCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell37.Column = 2
        FxMappingCell37.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell37.MappingName = "PLAYER_NM"
        FxMappingCell37.Row = 1
        FxMappingCell37.TabStop = False
        FxMappingCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell38.Column = 3
        FxMappingCell38.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxMappingCell38.Edit = True
        FxMappingCell38.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell38.Row = 1
        FxMappingCell38.Text = "検索"
        FxMappingCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell39.Column = 4
        FxMappingCell39.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell39.MappingName = "BACK_NO"
        FxMappingCell39.Row = 1
        FxMappingCell39.TabStop = False
        FxMappingCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxMappingCell40.Column = 5
        FxMappingCell40.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxMappingCell40.Edit = True
        FxMappingCell40.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxMappingCell40.Row = 1
        FxMappingCell40.Text = "削除"
        FxMappingCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(FxMappingCell29)
        Me.spd02.SettingCells.Add(FxMappingCell30)
        Me.spd02.SettingCells.Add(FxMappingCell31)
        Me.spd02.SettingCells.Add(FxMappingCell32)
        Me.spd02.SettingCells.Add(FxMappingCell33)
        Me.spd02.SettingCells.Add(FxMappingCell34)
        Me.spd02.SettingCells.Add(FxMappingCell35)
        Me.spd02.SettingCells.Add(FxMappingCell36)
        Me.spd02.SettingCells.Add(FxMappingCell37)
        Me.spd02.SettingCells.Add(FxMappingCell38)
        Me.spd02.SettingCells.Add(FxMappingCell39)
        Me.spd02.SettingCells.Add(FxMappingCell40)
        Me.spd02.Size = New System.Drawing.Size(340, 202)
        Me.spd02.TabIndex = 3
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 1
        Me.spd02.TitleRowSelectKeepOut = True
        '
        'vScrollBarのプロパティを設定します
        '
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = False
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd02.ZebraStripeMode = True
        '
        'TabPage2のコントロールを追加します
        '
        Me.TabPage2.Controls.Add(Me.btn10)
        Me.TabPage2.Controls.Add(Me.btn09)
        Me.TabPage2.Controls.Add(Me.btn08)
        Me.TabPage2.Controls.Add(Me.btn07)
        Me.TabPage2.Controls.Add(Me.btn06)
        Me.TabPage2.Controls.Add(Me.spd07)
        Me.TabPage2.Controls.Add(Me.btn20)
        Me.TabPage2.Controls.Add(Me.btn19)
        Me.TabPage2.Controls.Add(Me.btn18)
        Me.TabPage2.Controls.Add(Me.btn17)
        Me.TabPage2.Controls.Add(Me.btn16)
        Me.TabPage2.Controls.Add(Me.lbl10)
        Me.TabPage2.Controls.Add(Me.spd11)
        Me.TabPage2.Controls.Add(Me.lbl11)
        Me.TabPage2.Controls.Add(Me.spd10)
        Me.TabPage2.Controls.Add(Me.lbl12)
        Me.TabPage2.Controls.Add(Me.spd09)
        Me.TabPage2.Controls.Add(Me.lbl13)
        Me.TabPage2.Controls.Add(Me.spd08)
        Me.TabPage2.Controls.Add(Me.lbl14)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(962, 401)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "後攻"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btn10のプロパティを設定します
        '
        Me.btn10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn10.Location = New System.Drawing.Point(802, 231)
        Me.btn10.Name = "btn10"
        Me.btn10.Size = New System.Drawing.Size(65, 23)
        Me.btn10.TabIndex = 17
        Me.btn10.Text = "行追加"
        Me.btn10.UseVisualStyleBackColor = True

    End Sub

End Class
