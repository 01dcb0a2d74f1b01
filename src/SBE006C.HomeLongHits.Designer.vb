Partial Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim MappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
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
        Dim ColumnElement31 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement32 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement33 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement34 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement35 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement36 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement37 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement31 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement32 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement38 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement39 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement40 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement41 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement42 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement33 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement34 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell58 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement43 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement44 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement45 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement46 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement47 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement48 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement49 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement50 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement35 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement36 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        '
        'MappingCell21
        '
        MappingCell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell21.Column = 0
        MappingCell21.ForeColor = System.Drawing.Color.White
        MappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell21.Row = 0
        MappingCell21.Text = "No"
        MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell22
        '
        MappingCell22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell22.Column = 1
        MappingCell22.ForeColor = System.Drawing.Color.White
        MappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell22.Row = 0
        MappingCell22.Text = "選手名称"
        MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell23
        '
        MappingCell23.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell23.Column = 2
        MappingCell23.ForeColor = System.Drawing.Color.White
        MappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell23.Row = 0
        MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell24
        '
        MappingCell24.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell24.Column = 3
        MappingCell24.ForeColor = System.Drawing.Color.White
        MappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell24.Row = 0
        MappingCell24.Text = "背番号"
        MappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell25
        '
        MappingCell25.Column = 4
        MappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell25.Row = 0
        MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell26
        '
        MappingCell26.Column = 5
        MappingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell26.Row = 0
        MappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell27
        '
        MappingCell27.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell27.Column = 6
        MappingCell27.ForeColor = System.Drawing.Color.White
        MappingCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell27.Row = 0
        MappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell28
        '
        MappingCell28.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell28.Column = 0
        MappingCell28.ForeColor = System.Drawing.Color.White
        MappingCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell28.MappingName = "No"
        MappingCell28.Row = 1
        MappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell29
        '
        MappingCell29.Column = 1
        MappingCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell29.MappingName = "PLAYER_NM_DSP"
        MappingCell29.Row = 1
        MappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell30
        '
        MappingCell30.Column = 2
        MappingCell30.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.BUTTON
        MappingCell30.Edit = True
        MappingCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell30.Row = 1
        MappingCell30.Text = "検索"
        MappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell31
        '
        MappingCell31.Column = 3
        MappingCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell31.MappingName = "BACK_NO"
        MappingCell31.Row = 1
        MappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell32
        '
        MappingCell32.Column = 4
        MappingCell32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell32.MappingName = "KAISU"
        MappingCell32.Row = 1
        MappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell33
        '
        MappingCell33.Column = 5
        MappingCell33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell33.MappingName = "PLAYER_NM"
        MappingCell33.Row = 1
        MappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell34
        '
        MappingCell34.Column = 6
        MappingCell34.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.BUTTON
        MappingCell34.Edit = True
        MappingCell34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell34.Row = 1
        MappingCell34.Text = "削除"
        MappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'spd10
        '
        Me.spd10.SettingCells.Add(MappingCell21)
        Me.spd10.SettingCells.Add(MappingCell22)
        Me.spd10.SettingCells.Add(MappingCell23)
        Me.spd10.SettingCells.Add(MappingCell24)
        Me.spd10.SettingCells.Add(MappingCell25)
        Me.spd10.SettingCells.Add(MappingCell26)
        Me.spd10.SettingCells.Add(MappingCell27)
        Me.spd10.SettingCells.Add(MappingCell28)
        Me.spd10.SettingCells.Add(MappingCell29)
        Me.spd10.SettingCells.Add(MappingCell30)
        Me.spd10.SettingCells.Add(MappingCell31)
        Me.spd10.SettingCells.Add(MappingCell32)
        Me.spd10.SettingCells.Add(MappingCell33)
        Me.spd10.SettingCells.Add(MappingCell34)
        Me.spd10.Size = New System.Drawing.Size(314, 202)
        Me.spd10.TabIndex = 15
        Me.spd10.TitleColumnCount = 1
        Me.spd10.TitleRowCount = 1
        Me.spd10.TitleRowSelectKeepOut = True
        Me.spd10.VerticalScroll.AutoRedraw = True
        Me.spd10.VerticalScroll.Enabled = False
        Me.spd10.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd10.VerticalScroll.Name = "vScrollBar"
        Me.spd10.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd10.VerticalScroll.TabIndex = 17
        Me.spd10.VerticalScroll.Visible = False
        Me.spd10.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd10.ZebraStripeMode = True
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.White
        Me.lbl12.ItemHeadline = True
        Me.lbl12.Location = New System.Drawing.Point(3, 233)
        Me.lbl12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl12.Size = New System.Drawing.Size(100, 22)
        Me.lbl12.TabIndex = 8
        Me.lbl12.Tag = "title"
        Me.lbl12.Text = "本塁打"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl12.UseMnemonic = False
        '
        'spd09
        '
        Me.spd09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd09.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.RIGHT_CELL
        Me.spd09.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.LEFT_CELL
        ColumnElement31.Lock = True
        ColumnElement31.Width = 25
        ColumnElement32.Lock = True
        ColumnElement32.Width = 201
        ColumnElement33.Lock = True
        ColumnElement33.Width = 33
        ColumnElement34.Lock = True
        ColumnElement34.Width = 0
        ColumnElement35.Lock = True
        ColumnElement35.Width = 0
        ColumnElement36.Lock = True
        ColumnElement36.Width = 0
        ColumnElement37.Lock = True
        ColumnElement37.Width = 33
        Me.spd09.Columns.Add(ColumnElement31)
        Me.spd09.Columns.Add(ColumnElement32)
        Me.spd09.Columns.Add(ColumnElement33)
        Me.spd09.Columns.Add(ColumnElement34)
        Me.spd09.Columns.Add(ColumnElement35)
        Me.spd09.Columns.Add(ColumnElement36)
        Me.spd09.Columns.Add(ColumnElement37)
        Me.spd09.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd09.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd09.HorizontalScroll.AutoRedraw = True
        Me.spd09.HorizontalScroll.Enabled = False
        Me.spd09.HorizontalScroll.LargeChange = 244
        Me.spd09.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd09.HorizontalScroll.Maximum = 265
        Me.spd09.HorizontalScroll.Name = "hScrollBar"
        Me.spd09.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd09.HorizontalScroll.TabIndex = 16
        Me.spd09.HorizontalScroll.Visible = False
        Me.spd09.Location = New System.Drawing.Point(3, 255)
        Me.spd09.Margin = New System.Windows.Forms.Padding(4, 3, 1, 3)
        Me.spd09.Name = "spd09"
        Me.spd09.NumberingMapItem = "No"
        Me.spd09.RecordCount = 1
        RowElement31.Height = 23
        RowElement31.Lock = True
        RowElement32.Height = 23
        RowElement32.Lock = True
        Me.spd09.Rows.Add(RowElement31)
        Me.spd09.Rows.Add(RowElement32)
        MappingCell35.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell35.Column = 0
        MappingCell35.ForeColor = System.Drawing.Color.White
        MappingCell35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell35.Row = 0
        MappingCell35.Text = "No"
        MappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell36
        '
        MappingCell36.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell36.Column = 1
        MappingCell36.ForeColor = System.Drawing.Color.White
        MappingCell36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell36.Row = 0
        MappingCell36.Text = "選手名称"
        MappingCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell37
        '
        MappingCell37.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell37.Column = 2
        MappingCell37.ForeColor = System.Drawing.Color.White
        MappingCell37.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell37.Row = 0
        MappingCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell38
        '
        MappingCell38.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell38.Column = 3
        MappingCell38.ForeColor = System.Drawing.Color.White
        MappingCell38.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell38.Row = 0
        MappingCell38.Text = "背番号"
        MappingCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell39
        '
        MappingCell39.Column = 4
        MappingCell39.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell39.Row = 0
        MappingCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell40
        '
        MappingCell40.Column = 5
        MappingCell40.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell40.Row = 0
        MappingCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell41
        '
        MappingCell41.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell41.Column = 6
        MappingCell41.ForeColor = System.Drawing.Color.White
        MappingCell41.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell41.Row = 0
        MappingCell41.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell42
        '
        MappingCell42.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell42.Column = 0
        MappingCell42.ForeColor = System.Drawing.Color.White
        MappingCell42.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell42.MappingName = "No"
        MappingCell42.Row = 1
        MappingCell42.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell43
        '
        MappingCell43.Column = 1
        MappingCell43.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell43.MappingName = "PLAYER_NM_DSP"
        MappingCell43.Row = 1
        MappingCell43.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell44
        '
        MappingCell44.Column = 2
        MappingCell44.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.BUTTON
        MappingCell44.Edit = True
        MappingCell44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell44.Row = 1
        MappingCell44.Text = "検索"
        MappingCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell45
        '
        MappingCell45.Column = 3
        MappingCell45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell45.MappingName = "BACK_NO"
        MappingCell45.Row = 1
        MappingCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell46
        '
        MappingCell46.Column = 4
        MappingCell46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell46.MappingName = "KAISU"
        MappingCell46.Row = 1
        MappingCell46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell47
        '
        MappingCell47.Column = 5
        MappingCell47.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell47.MappingName = "PLAYER_NM"
        MappingCell47.Row = 1
        MappingCell47.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell48
        '
        MappingCell48.Column = 6
        MappingCell48.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.BUTTON
        MappingCell48.Edit = True
        MappingCell48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell48.Row = 1
        MappingCell48.Text = "削除"
        MappingCell48.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'spd09
        '
        Me.spd09.SettingCells.Add(MappingCell35)
        Me.spd09.SettingCells.Add(MappingCell36)
        Me.spd09.SettingCells.Add(MappingCell37)
        Me.spd09.SettingCells.Add(MappingCell38)
        Me.spd09.SettingCells.Add(MappingCell39)
        Me.spd09.SettingCells.Add(MappingCell40)
        Me.spd09.SettingCells.Add(MappingCell41)
        Me.spd09.SettingCells.Add(MappingCell42)
        Me.spd09.SettingCells.Add(MappingCell43)
        Me.spd09.SettingCells.Add(MappingCell44)
        Me.spd09.SettingCells.Add(MappingCell45)
        Me.spd09.SettingCells.Add(MappingCell46)
        Me.spd09.SettingCells.Add(MappingCell47)
        Me.spd09.SettingCells.Add(MappingCell48)
        Me.spd09.Size = New System.Drawing.Size(315, 202)
        Me.spd09.TabIndex = 11
        Me.spd09.TitleColumnCount = 1
        Me.spd09.TitleRowCount = 1
        Me.spd09.TitleRowSelectKeepOut = True
        Me.spd09.VerticalScroll.AutoRedraw = True
        Me.spd09.VerticalScroll.Enabled = False
        Me.spd09.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd09.VerticalScroll.Name = "vScrollBar"
        Me.spd09.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd09.VerticalScroll.TabIndex = 17
        Me.spd09.VerticalScroll.Visible = False
        Me.spd09.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd09.ZebraStripeMode = True
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.White
        Me.lbl13.ItemHeadline = True
        Me.lbl13.Location = New System.Drawing.Point(322, 233)
        Me.lbl13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl13.Size = New System.Drawing.Size(100, 22)
        Me.lbl13.TabIndex = 12
        Me.lbl13.Tag = "title"
        Me.lbl13.Text = "三塁打"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl13.UseMnemonic = False
        '
        'spd08
        '
        Me.spd08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd08.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.RIGHT_CELL
        Me.spd08.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.LEFT_CELL
        ColumnElement38.Lock = True
        ColumnElement38.Width = 25
        ColumnElement39.Lock = True
        ColumnElement39.Width = 160
        ColumnElement40.Lock = True
        ColumnElement40.Width = 33
        ColumnElement41.Lock = True
        ColumnElement41.Width = 0
        ColumnElement42.Lock = True
        ColumnElement42.Width = 33
        Me.spd08.Columns.Add(ColumnElement38)
        Me.spd08.Columns.Add(ColumnElement39)
        Me.spd08.Columns.Add(ColumnElement40)
        Me.spd08.Columns.Add(ColumnElement41)
        Me.spd08.Columns.Add(ColumnElement42)
        Me.spd08.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd08.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd08.HorizontalScroll.AutoRedraw = True
        Me.spd08.HorizontalScroll.Enabled = False
        Me.spd08.HorizontalScroll.LargeChange = 187
        Me.spd08.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd08.HorizontalScroll.Maximum = 200
        Me.spd08.HorizontalScroll.Name = "hScrollBar"
        Me.spd08.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd08.HorizontalScroll.TabIndex = 16
        Me.spd08.HorizontalScroll.Visible = False
        Me.spd08.Location = New System.Drawing.Point(348, 27)
        Me.spd08.Margin = New System.Windows.Forms.Padding(4, 3, 1, 3)
        Me.spd08.Name = "spd08"
        Me.spd08.NumberingMapItem = "No"
        Me.spd08.RecordCount = 1
        RowElement33.Height = 23
        RowElement33.Lock = True
        RowElement34.Height = 23
        RowElement34.Lock = True
        Me.spd08.Rows.Add(RowElement33)
        Me.spd08.Rows.Add(RowElement34)
        MappingCell49.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell49.Column = 0
        MappingCell49.ForeColor = System.Drawing.Color.White
        MappingCell49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell49.Row = 0
        MappingCell49.Text = "No"
        MappingCell49.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell50
        '
        MappingCell50.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell50.Column = 1
        MappingCell50.ForeColor = System.Drawing.Color.White
        MappingCell50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell50.Row = 0
        MappingCell50.Text = "選手名称"
        MappingCell50.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell51
        '
        MappingCell51.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell51.Column = 2
        MappingCell51.ForeColor = System.Drawing.Color.White
        MappingCell51.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell51.Row = 0
        MappingCell51.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell52
        '
        MappingCell52.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell52.Column = 3
        MappingCell52.ForeColor = System.Drawing.Color.White
        MappingCell52.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell52.Row = 0
        MappingCell52.Text = "背番号"
        MappingCell52.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell53
        '
        MappingCell53.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell53.Column = 4
        MappingCell53.ForeColor = System.Drawing.Color.White
        MappingCell53.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell53.Row = 0
        MappingCell53.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell54
        '
        MappingCell54.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell54.Column = 0
        MappingCell54.ForeColor = System.Drawing.Color.White
        MappingCell54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell54.MappingName = "No"
        MappingCell54.Row = 1
        MappingCell54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell55
        '
        MappingCell55.Column = 1
        MappingCell55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell55.MappingName = "PLAYER_NM"
        MappingCell55.Row = 1
        MappingCell55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell56
        '
        MappingCell56.Column = 2
        MappingCell56.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.BUTTON
        MappingCell56.Edit = True
        MappingCell56.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell56.Row = 1
        MappingCell56.Text = "検索"
        MappingCell56.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell57
        '
        MappingCell57.Column = 3
        MappingCell57.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell57.MappingName = "BACK_NO"
        MappingCell57.Row = 1
        MappingCell57.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'MappingCell58
        '
        MappingCell58.Column = 4
        MappingCell58.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.BUTTON
        MappingCell58.Edit = True
        MappingCell58.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell58.Row = 1
        MappingCell58.Text = "削除"
        MappingCell58.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        '
        'spd08
        '
        Me.spd08.SettingCells.Add(MappingCell49)
        Me.spd08.SettingCells.Add(MappingCell50)
        Me.spd08.SettingCells.Add(MappingCell51)
        Me.spd08.SettingCells.Add(MappingCell52)
        Me.spd08.SettingCells.Add(MappingCell53)
        Me.spd08.SettingCells.Add(MappingCell54)
        Me.spd08.SettingCells.Add(MappingCell55)
        Me.spd08.SettingCells.Add(MappingCell56)
        Me.spd08.SettingCells.Add(MappingCell57)
        Me.spd08.SettingCells.Add(MappingCell58)
        Me.spd08.Size = New System.Drawing.Size(273, 202)
        Me.spd08.TabIndex = 7
        Me.spd08.TitleColumnCount = 1
        Me.spd08.TitleRowCount = 1
        Me.spd08.TitleRowSelectKeepOut = True
        Me.spd08.VerticalScroll.AutoRedraw = True
        Me.spd08.VerticalScroll.Enabled = False
        Me.spd08.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd08.VerticalScroll.Name = "vScrollBar"
        Me.spd08.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd08.VerticalScroll.TabIndex = 17
        Me.spd08.VerticalScroll.Visible = False
        Me.spd08.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd08.ZebraStripeMode = True
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.White
        Me.lbl14.ItemHeadline = True
        Me.lbl14.Location = New System.Drawing.Point(641, 233)
        Me.lbl14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl14.Size = New System.Drawing.Size(100, 22)
        Me.lbl14.TabIndex = 16
        Me.lbl14.Tag = "title"
        Me.lbl14.Text = "二塁打"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl14.UseMnemonic = False
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.spd12)
        Me.pnl03.Controls.Add(Me.spd01)
        Me.pnl03.Controls.Add(Me.lbl04)
        Me.pnl03.Controls.Add(Me.lbl03)
        Me.pnl03.Controls.Add(Me.lbl01)
        Me.pnl03.Controls.Add(Me.lbl02)
        Me.pnl03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl03.Location = New System.Drawing.Point(10, 4)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(970, 101)
        Me.pnl03.TabIndex = 0
        '
        'spd12
        '
        Me.spd12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd12.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.RIGHT_CELL
        Me.spd12.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.UP_CELL
        ColumnElement43.Lock = True
        ColumnElement43.Width = 50
        ColumnElement44.Width = 50
        ColumnElement45.Width = 50
        ColumnElement46.Lock = True
        ColumnElement46.Width = 90
        ColumnElement47.Width = 50
        ColumnElement48.Width = 50
        ColumnElement49.Width = 50
        ColumnElement50.Width = 90
        Me.spd12.Columns.Add(ColumnElement43)
        Me.spd12.Columns.Add(ColumnElement44)
        Me.spd12.Columns.Add(ColumnElement45)
        Me.spd12.Columns.Add(ColumnElement46)
        Me.spd12.Columns.Add(ColumnElement47)
        Me.spd12.Columns.Add(ColumnElement48)
        Me.spd12.Columns.Add(ColumnElement49)
        Me.spd12.Columns.Add(ColumnElement50)
        Me.spd12.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd12.HorizontalScroll.AutoRedraw = True
        Me.spd12.HorizontalScroll.Enabled = False
        Me.spd12.HorizontalScroll.LargeChange = 420
        Me.spd12.HorizontalScroll.Location = New System.Drawing.Point(0, 52)
        Me.spd12.HorizontalScroll.Maximum = 430
        Me.spd12.HorizontalScroll.Name = "hScrollBar"
        Me.spd12.HorizontalScroll.Size = New System.Drawing.Size(542, 17)
        Me.spd12.HorizontalScroll.TabIndex = 16
        Me.spd12.HorizontalScroll.Visible = True
        Me.spd12.Location = New System.Drawing.Point(0, 28)
        Me.spd12.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd12.Name = "spd12"
        Me.spd12.NumberingMapItem = "NO"
        Me.spd12.RecordCount = 1
        RowElement35.Height = 23
        RowElement35.Lock = True
        RowElement36.Height = 23
        RowElement36.Lock = True
        Me.spd12.Rows.Add(RowElement35)
        Me.spd12.Rows.Add(RowElement36)

    End Sub

End Class
