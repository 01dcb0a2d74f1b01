Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows.Forms.FxSpread

Partial Public Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    'NOTE: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()

        Dim cellElement10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Column19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Row19 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim Row20 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim cellElement1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cellElement28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cellElement10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement10.Column = 0
        cellElement10.ForeColor = System.Drawing.Color.White
        cellElement10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement10.Row = 0
        cellElement10.TabStop = false
        cellElement10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement11.Column = 1
        cellElement11.ForeColor = System.Drawing.Color.White
        cellElement11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement11.Row = 0
        cellElement11.TabStop = false
        cellElement11.Text = "勝数"
        cellElement11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement12.Column = 2
        cellElement12.ForeColor = System.Drawing.Color.White
        cellElement12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement12.Row = 0
        cellElement12.TabStop = false
        cellElement12.Text = "敗数"
        cellElement12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement13.Column = 3
        cellElement13.ForeColor = System.Drawing.Color.White
        cellElement13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement13.Row = 0
        cellElement13.Text = "引き分け"
        cellElement13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement14.Column = 4
        cellElement14.ForeColor = System.Drawing.Color.White
        cellElement14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement14.Row = 0
        cellElement14.TabStop = false
        cellElement14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement15.Column = 5
        cellElement15.ForeColor = System.Drawing.Color.White
        cellElement15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement15.Row = 0
        cellElement15.TabStop = false
        cellElement15.Text = "勝数"
        cellElement15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement16.Column = 6
        cellElement16.ForeColor = System.Drawing.Color.White
        cellElement16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement16.Row = 0
        cellElement16.TabStop = false
        cellElement16.Text = "敗数"
        cellElement16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement17.Column = 7
        cellElement17.ForeColor = System.Drawing.Color.White
        cellElement17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement17.Row = 0
        cellElement17.Text = "引き分け"
        cellElement17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement18.Column = 0
        cellElement18.ForeColor = System.Drawing.Color.White
        cellElement18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement18.Row = 1
        cellElement18.TabStop = false
        cellElement18.Text = "先攻"
        cellElement18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement19.Column = 1
        cellElement19.Edit = true
        cellElement19.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement19.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement19.MappingName = "COL5"
        cellElement19.MaxLength = 2
        cellElement19.Row = 1
        cellElement19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement19.WordWrap = false
        cellElement20.Column = 2
        cellElement20.Edit = true
        cellElement20.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement20.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement20.MappingName = "COL6"
        cellElement20.MaxLength = 2
        cellElement20.Row = 1
        cellElement20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement20.WordWrap = false
        cellElement21.Column = 3
        cellElement21.Edit = true
        cellElement21.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement21.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement21.MappingName = "COL7"
        cellElement21.MaxLength = 2
        cellElement21.Row = 1
        cellElement21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement21.WordWrap = false
        cellElement22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement22.Column = 4
        cellElement22.ForeColor = System.Drawing.Color.White
        cellElement22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement22.Row = 1
        cellElement22.TabStop = false
        cellElement22.Text = "後攻"
        cellElement22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement23.Column = 5
        cellElement23.Edit = true
        cellElement23.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement23.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement23.MappingName = "COL8"
        cellElement23.MaxLength = 2
        cellElement23.Row = 1
        cellElement23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement23.WordWrap = false
        cellElement24.Column = 6
        cellElement24.Edit = true
        cellElement24.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement24.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement24.MappingName = "COL9"
        cellElement24.MaxLength = 2
        cellElement24.Row = 1
        cellElement24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement24.WordWrap = false
        cellElement25.Column = 7
        cellElement25.Edit = true
        cellElement25.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement25.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement25.MappingName = "COL10"
        cellElement25.MaxLength = 2
        cellElement25.Row = 1
        cellElement25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement25.WordWrap = false
        Me.spd12.SettingCells.Add(cellElement10)
        Me.spd12.SettingCells.Add(cellElement11)
        Me.spd12.SettingCells.Add(cellElement12)
        Me.spd12.SettingCells.Add(cellElement13)
        Me.spd12.SettingCells.Add(cellElement14)
        Me.spd12.SettingCells.Add(cellElement15)
        Me.spd12.SettingCells.Add(cellElement16)
        Me.spd12.SettingCells.Add(cellElement17)
        Me.spd12.SettingCells.Add(cellElement18)
        Me.spd12.SettingCells.Add(cellElement19)
        Me.spd12.SettingCells.Add(cellElement20)
        Me.spd12.SettingCells.Add(cellElement21)
        Me.spd12.SettingCells.Add(cellElement22)
        Me.spd12.SettingCells.Add(cellElement23)
        Me.spd12.SettingCells.Add(cellElement24)
        Me.spd12.SettingCells.Add(cellElement25)
        '
        'spd12
        '
        Me.spd12.Size = New System.Drawing.Size(563, 73)
        Me.spd12.TabIndex = 5
        Me.spd12.TitleColumnCount = 1
        Me.spd12.TitleRowCount = 1
        Me.spd12.TitleRowSelectKeepOut = true
        '
        'spd12.VerticalScroll
        '
        Me.spd12.VerticalScroll.AutoRedraw = true
        Me.spd12.VerticalScroll.Enabled = false
        Me.spd12.VerticalScroll.LargeChange = 14
        Me.spd12.VerticalScroll.Location = New System.Drawing.Point(542, 0)
        Me.spd12.VerticalScroll.Maximum = 23
        Me.spd12.VerticalScroll.Name = "vScrollBar"
        Me.spd12.VerticalScroll.Size = New System.Drawing.Size(17, 52)
        Me.spd12.VerticalScroll.TabIndex = 17
        Me.spd12.VerticalScroll.Visible = true
        Me.spd12.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196,Byte),Integer), CType(CType(208,Byte),Integer), CType(CType(247,Byte),Integer))
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Tab
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.ShiftTab
        Column19.Lock = true
        Column19.Width = 50
        Column20.Width = 50
        Column21.Width = 50
        Column22.Lock = true
        Column22.Width = 50
        Column23.Width = 50
        Column24.Width = 50
        Me.spd01.Columns.Add(Column19)
        Me.spd01.Columns.Add(Column20)
        Me.spd01.Columns.Add(Column21)
        Me.spd01.Columns.Add(Column22)
        Me.spd01.Columns.Add(Column23)
        Me.spd01.Columns.Add(Column24)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        '
        'spd01.HorizontalScroll
        '
        Me.spd01.HorizontalScroll.AutoRedraw = true
        Me.spd01.HorizontalScroll.Enabled = true
        Me.spd01.HorizontalScroll.LargeChange = 234
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 30)
        Me.spd01.HorizontalScroll.Maximum = 250
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(284, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = true
        Me.spd01.Location = New System.Drawing.Point(0, 25)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4,4,4,4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        Row19.Height = 23
        Row19.Lock = true
        Row20.Height = 23
        Row20.Lock = true
        Me.spd01.Rows.Add(Row19)
        Me.spd01.Rows.Add(Row20)
        cellElement1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement1.Column = 0
        cellElement1.ForeColor = System.Drawing.Color.White
        cellElement1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement1.Row = 0
        cellElement1.TabStop = false
        cellElement1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement2.Column = 1
        cellElement2.ForeColor = System.Drawing.Color.White
        cellElement2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement2.Row = 0
        cellElement2.TabStop = false
        cellElement2.Text = "安打"
        cellElement2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement3.Column = 2
        cellElement3.ForeColor = System.Drawing.Color.White
        cellElement3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement3.Row = 0
        cellElement3.TabStop = false
        cellElement3.Text = "失策"
        cellElement3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement4.Column = 3
        cellElement4.ForeColor = System.Drawing.Color.White
        cellElement4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement4.Row = 0
        cellElement4.TabStop = false
        cellElement4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement5.Column = 4
        cellElement5.ForeColor = System.Drawing.Color.White
        cellElement5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement5.Row = 0
        cellElement5.TabStop = false
        cellElement5.Text = "安打"
        cellElement5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement6.Column = 5
        cellElement6.ForeColor = System.Drawing.Color.White
        cellElement6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement6.Row = 0
        cellElement6.TabStop = false
        cellElement6.Text = "失策"
        cellElement6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement7.Column = 0
        cellElement7.ForeColor = System.Drawing.Color.White
        cellElement7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement7.Row = 1
        cellElement7.TabStop = false
        cellElement7.Text = "先攻"
        cellElement7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement8.Column = 1
        cellElement8.Edit = true
        cellElement8.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement8.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement8.MappingName = "COL1"
        cellElement8.MaxLength = 3
        cellElement8.Row = 1
        cellElement8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement8.WordWrap = false
        cellElement9.Column = 2
        cellElement9.Edit = true
        cellElement9.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement9.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement9.MappingName = "COL2"
        cellElement9.MaxLength = 3
        cellElement9.Row = 1
        cellElement9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement9.WordWrap = false
        cellElement26.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        cellElement26.Column = 3
        cellElement26.ForeColor = System.Drawing.Color.White
        cellElement26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement26.Row = 1
        cellElement26.TabStop = false
        cellElement26.Text = "後攻"
        cellElement26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement27.Column = 4
        cellElement27.Edit = true
        cellElement27.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement27.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement27.MappingName = "COL3"
        cellElement27.MaxLength = 3
        cellElement27.Row = 1
        cellElement27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement27.WordWrap = false
        cellElement28.Column = 5
        cellElement28.Edit = true
        cellElement28.ImeMode = System.Windows.Forms.ImeMode.Disable
        cellElement28.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        cellElement28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(255,Byte),Integer))
        cellElement28.MappingName = "COL4"
        cellElement28.MaxLength = 3
        cellElement28.Row = 1
        cellElement28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128,Byte),Integer), CType(CType(0,Byte),Integer), CType(CType(128,Byte),Integer))
        cellElement28.WordWrap = false
        Me.spd01.SettingCells.Add(cellElement1)
        Me.spd01.SettingCells.Add(cellElement2)
        Me.spd01.SettingCells.Add(cellElement3)
        Me.spd01.SettingCells.Add(cellElement4)
        Me.spd01.SettingCells.Add(cellElement5)
        Me.spd01.SettingCells.Add(cellElement6)
        Me.spd01.SettingCells.Add(cellElement7)
        Me.spd01.SettingCells.Add(cellElement8)
        Me.spd01.SettingCells.Add(cellElement9)
        Me.spd01.SettingCells.Add(cellElement26)
        Me.spd01.SettingCells.Add(cellElement27)
        Me.spd01.SettingCells.Add(cellElement28)
        Me.spd01.Size = New System.Drawing.Size(305, 51)
        Me.spd01.TabIndex = 4
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = true
        '
        'spd01.VerticalScroll
        '
        Me.spd01.VerticalScroll.AutoRedraw = true
        Me.spd01.VerticalScroll.Enabled = true
        Me.spd01.VerticalScroll.LargeChange = 7
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(284, 0)
        Me.spd01.VerticalScroll.Maximum = 23
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 30)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = true
        Me.spd01.Visible = false
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196,Byte),Integer), CType(CType(208,Byte),Integer), CType(CType(247,Byte),Integer))
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(236,Byte),Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lbl04.Location = New System.Drawing.Point(544, 0)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(253, 22)
        Me.lbl04.TabIndex = 3
        Me.lbl04.Text = "Ｋ（１５）－－－－－－－－－Ｋ"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl04.UseMnemonic = false
        Me.lbl04.Value = "Ｋ（１５）－－－－－－－－－Ｋ"
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = true
        Me.lbl03.Location = New System.Drawing.Point(400, 0)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 2
        Me.lbl03.Tag = "title"
        Me.lbl03.Text = "後攻チーム"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = false
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78,Byte),Integer), CType(CType(125,Byte),Integer), CType(CType(214,Byte),Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = true
        Me.lbl01.Location = New System.Drawing.Point(0, 0)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl01.Size = New System.Drawing.Size(140, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = "title"
        Me.lbl01.Text = "先攻チーム"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = false
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(227,Byte),Integer), CType(CType(232,Byte),Integer), CType(CType(236,Byte),Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.lbl02.Location = New System.Drawing.Point(144, 0)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(253, 22)
        Me.lbl02.TabIndex = 1
        Me.lbl02.Text = "Ｋ（１５）－－－－－－－－－Ｋ"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl02.UseMnemonic = false
        Me.lbl02.Value = "Ｋ（１５）－－－－－－－－－Ｋ"
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btn22)
        Me.pnl05.Controls.Add(Me.btn21)
        Me.pnl05.Controls.Add(Me.txt01)
        Me.pnl05.Controls.Add(Me.lbl15)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl05.Location = New System.Drawing.Point(10, 532)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(970, 73)
        Me.pnl05.TabIndex = 1
        '
        'btn22
        '
        Me.btn22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.btn22.Location = New System.Drawing.Point(813, 34)
        Me.btn22.Name = "btn22"
        Me.btn22.Size = New System.Drawing.Size(112, 23)
        Me.btn22.TabIndex = 4
        Me.btn22.Text = "特記事項編集"
        Me.btn22.UseVisualStyleBackColor = true
        '
        'btn21
        '
        Me.btn21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.btn21.Location = New System.Drawing.Point(813, 5)
        Me.btn21.Name = "btn21"
        Me.btn21.Size = New System.Drawing.Size(112, 23)
        Me.btn21.TabIndex = 2
        Me.btn21.Text = "戦評内容編集"
        Me.btn21.UseVisualStyleBackColor = true
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128,Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt01.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.ChangeableIme
        Me.txt01.Location = New System.Drawing.Point(144, 5)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.ManyMany
    End Sub

End Class
