Partial Class SBE020
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        ' 
        ' btnAddPBatter
        ' 
        Me.btnAddPBatter.Text = "行追加"
        Me.btnAddPBatter.UseVisualStyleBackColor = True
        ' 
        ' txtPBatter
        ' 
        Me.txtPBatter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPBatter.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPBatter.Location = New System.Drawing.Point(3, 32)
        Me.txtPBatter.Name = "txtPBatter"
        Me.txtPBatter.ReadOnly = True
        Me.txtPBatter.Size = New System.Drawing.Size(371, 22)
        Me.txtPBatter.TabIndex = 60
        Me.txtPBatter.TabStop = False
        ' 
        ' FxLabel21
        ' 
        Me.FxLabel21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel21.ForeColor = System.Drawing.Color.White
        Me.FxLabel21.ItemHeadline = True
        Me.FxLabel21.Location = New System.Drawing.Point(0, 4)
        Me.FxLabel21.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel21.Name = "FxLabel21"
        Me.FxLabel21.Size = New System.Drawing.Size(86, 22)
        Me.FxLabel21.TabIndex = 59
        Me.FxLabel21.Tag = "title"
        Me.FxLabel21.Text = "打者一覧"
        Me.FxLabel21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel21.UseMnemonic = False
        ' 
        ' spdPPitcher
        ' 
        Me.spdPPitcher.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spdPPitcher.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Enter
        Me.spdPPitcher.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.ShiftEnter
        Me.spdPPitcher.CellValueChangeEventRaiseByCode = True

        Dim FxColumn34 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn35 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn36 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn37 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn38 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn39 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn40 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn41 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn42 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn43 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn44 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxColumn45 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        FxColumn34.Lock = True
        FxColumn34.Width = 25
        FxColumn35.Lock = True
        FxColumn35.Width = 25
        FxColumn36.Lock = True
        FxColumn36.Visible = False
        FxColumn36.Width = 0
        FxColumn37.Lock = True
        FxColumn37.Width = 170
        FxColumn38.Lock = True
        FxColumn38.Width = 40
        FxColumn39.Lock = True
        FxColumn39.Width = 40
        FxColumn40.Lock = True
        FxColumn40.Width = 50
        FxColumn41.Lock = True
        FxColumn41.Width = 40
        FxColumn42.Lock = True
        FxColumn42.Width = 40
        FxColumn43.Lock = True
        FxColumn43.Width = 40
        FxColumn44.Lock = True
        FxColumn44.Width = 40
        FxColumn45.Lock = True
        FxColumn45.Visible = False
        FxColumn45.Width = 0
        Me.spdPPitcher.Columns.Add(FxColumn34)
        Me.spdPPitcher.Columns.Add(FxColumn35)
        Me.spdPPitcher.Columns.Add(FxColumn36)
        Me.spdPPitcher.Columns.Add(FxColumn37)
        Me.spdPPitcher.Columns.Add(FxColumn38)
        Me.spdPPitcher.Columns.Add(FxColumn39)
        Me.spdPPitcher.Columns.Add(FxColumn40)
        Me.spdPPitcher.Columns.Add(FxColumn41)
        Me.spdPPitcher.Columns.Add(FxColumn42)
        Me.spdPPitcher.Columns.Add(FxColumn43)
        Me.spdPPitcher.Columns.Add(FxColumn44)
        Me.spdPPitcher.Columns.Add(FxColumn45)
        Me.spdPPitcher.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spdPPitcher.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spdPPitcher.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spdPPitcher.HorizontalScroll.AutoRedraw = True
        Me.spdPPitcher.HorizontalScroll.Enabled = True
        Me.spdPPitcher.HorizontalScroll.LargeChange = 378
        Me.spdPPitcher.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spdPPitcher.HorizontalScroll.Maximum = 485
        Me.spdPPitcher.HorizontalScroll.Name = "hScrollBar"
        Me.spdPPitcher.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spdPPitcher.HorizontalScroll.TabIndex = 16
        Me.spdPPitcher.HorizontalScroll.Visible = False
        Me.spdPPitcher.Location = New System.Drawing.Point(0, 51)
        Me.spdPPitcher.LockedDraw = False
        Me.spdPPitcher.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spdPPitcher.Name = "spdPPitcher"
        Me.spdPPitcher.RecordCount = 1

        Dim FxRow34 As New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxRow35 As New NC.Fx.Windows.Forms.FxSpread.RowElement()
        FxRow34.Height = 35
        FxRow34.Lock = True
        FxRow35.Lock = True
        Me.spdPPitcher.Rows.Add(FxRow34)
        Me.spdPPitcher.Rows.Add(FxRow35)
        Me.spdPPitcher.SelectReleaseEnable = False

        Dim FxCell385 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell386 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell387 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell388 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell389 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell390 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell391 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell392 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell393 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell394 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell395 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell396 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell397 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell398 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell399 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell400 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell401 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell402 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell403 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell404 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell405 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell406 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell407 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxCell408 As New NC.Fx.Windows.Forms.FxSpread.MappingCell()

        FxCell385.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell385.Column = 0
        FxCell385.ForeColor = System.Drawing.Color.White
        FxCell385.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell385.Row = 0
        FxCell385.Text = "選択"
        FxCell385.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell386.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell386.Column = 1
        FxCell386.ForeColor = System.Drawing.Color.White
        FxCell386.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell386.Row = 0
        FxCell386.Text = "登板"
        FxCell386.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell387.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell387.Column = 2
        FxCell387.ForeColor = System.Drawing.Color.White
        FxCell387.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell387.Row = 0
        FxCell387.Text = "検索"
        FxCell387.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell388.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell388.Column = 3
        FxCell388.ForeColor = System.Drawing.Color.White
        FxCell388.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell388.Row = 0
        FxCell388.Text = "氏名"
        FxCell388.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell389.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell389.Column = 4
        FxCell389.ForeColor = System.Drawing.Color.White
        FxCell389.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell389.Row = 0
        FxCell389.Text = "背番号"
        FxCell389.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell390.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell390.Column = 5
        FxCell390.ColumnSpan = 1
        FxCell390.ForeColor = System.Drawing.Color.White
        FxCell390.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell390.Row = 0
        FxCell390.Text = "投球回数"
        FxCell390.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell391.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell391.Column = 6
        FxCell391.ForeColor = System.Drawing.Color.White
        FxCell391.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell391.Row = 0
        FxCell391.Text = "投球回数n"
        FxCell391.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell392.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell392.Column = 7
        FxCell392.ForeColor = System.Drawing.Color.White
        FxCell392.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell392.Row = 0
        FxCell392.Text = "失点"
        FxCell392.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell393.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell393.Column = 8
        FxCell393.ForeColor = System.Drawing.Color.White
        FxCell393.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell393.Row = 0
        FxCell393.Text = "自責点"
        FxCell393.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell394.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell394.Column = 9
        FxCell394.ForeColor = System.Drawing.Color.White
        FxCell394.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell394.Row = 0
        FxCell394.Text = "不正投球"
        FxCell394.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell395.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell395.Column = 10
        FxCell395.ForeColor = System.Drawing.Color.White
        FxCell395.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell395.Row = 0
        FxCell395.Text = "暴投"
        FxCell395.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell396.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxCell396.Column = 11
        FxCell396.ForeColor = System.Drawing.Color.White
        FxCell396.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell396.Row = 0
        FxCell396.Text = "通算防御率"
        FxCell396.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell397.Column = 0
        FxCell397.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        FxCell397.Edit = True
        FxCell397.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell397.MappingName = "SELECT"
        FxCell397.Row = 1
        FxCell397.Text = "False"
        FxCell397.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell398.Column = 1
        FxCell398.Edit = True
        FxCell398.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell398.MappingName = "ORDER"
        FxCell398.Row = 1
        FxCell398.TabStop = False
        FxCell398.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell399.Column = 2
        FxCell399.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxCell399.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell399.MaxLength = 32672
        FxCell399.Row = 1
        FxCell399.TabStop = False
        FxCell399.Text = "検索"
        FxCell399.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell400.Column = 3
        FxCell400.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell400.MappingName = "PLAYER_NM"
        FxCell400.Row = 1
        FxCell400.TabStop = False
        FxCell400.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell401.Column = 4
        FxCell401.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell401.MappingName = "PLAYER_NUM"
        FxCell401.Row = 1
        FxCell401.TabStop = False
        FxCell401.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell402.Column = 5
        FxCell402.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell402.MappingName = "INNING"
        FxCell402.Row = 1
        FxCell402.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell403.Column = 6
        FxCell403.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell403.MappingName = "INNING_n"
        FxCell403.Row = 1
        FxCell403.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell404.Column = 7
        FxCell404.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell404.MappingName = "GOAL"
        FxCell404.Row = 1
        FxCell404.TabStop = False
        FxCell404.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell405.Column = 8
        FxCell405.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell405.MappingName = "SELF_GOAL"
        FxCell405.Row = 1
        FxCell405.TabStop = False
        FxCell405.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell406.Column = 9
        FxCell406.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell406.MappingName = "UNFAIR"
        FxCell406.Row = 1
        FxCell406.TabStop = False
        FxCell406.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell407.Column = 10
        FxCell407.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell407.MappingName = "WILD"
        FxCell407.Row = 1
        FxCell407.TabStop = False
        FxCell407.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxCell408.Column = 11
        FxCell408.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxCell408.MappingName = "PITCHING_AVE"
        FxCell408.Row = 1
        FxCell408.TabStop = False
        FxCell408.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spdPPitcher.SettingCells.Add(FxCell385)
        Me.spdPPitcher.SettingCells.Add(FxCell386)
        Me.spdPPitcher.SettingCells.Add(FxCell387)
        Me.spdPPitcher.SettingCells.Add(FxCell388)
        Me.spdPPitcher.SettingCells.Add(FxCell389)
        Me.spdPPitcher.SettingCells.Add(FxCell390)
        Me.spdPPitcher.SettingCells.Add(FxCell391)
        Me.spdPPitcher.SettingCells.Add(FxCell392)
        Me.spdPPitcher.SettingCells.Add(FxCell393)
        Me.spdPPitcher.SettingCells.Add(FxCell394)
        Me.spdPPitcher.SettingCells.Add(FxCell395)
        Me.spdPPitcher.SettingCells.Add(FxCell396)
        Me.spdPPitcher.SettingCells.Add(FxCell397)
        Me.spdPPitcher.SettingCells.Add(FxCell398)
        Me.spdPPitcher.SettingCells.Add(FxCell399)
        Me.spdPPitcher.SettingCells.Add(FxCell400)
        Me.spdPPitcher.SettingCells.Add(FxCell401)
        Me.spdPPitcher.SettingCells.Add(FxCell402)
        Me.spdPPitcher.SettingCells.Add(FxCell403)
        Me.spdPPitcher.SettingCells.Add(FxCell404)
        Me.spdPPitcher.SettingCells.Add(FxCell405)
        Me.spdPPitcher.SettingCells.Add(FxCell406)
        Me.spdPPitcher.SettingCells.Add(FxCell407)
        Me.spdPPitcher.SettingCells.Add(FxCell408)
        Me.spdPPitcher.Size = New System.Drawing.Size(407, 209)
        Me.spdPPitcher.TabIndex = 16
        Me.spdPPitcher.TabStop = False
        Me.spdPPitcher.TitleColumnCount = 1
        Me.spdPPitcher.TitleRowCount = 1
        Me.spdPPitcher.TitleRowSelectKeepOut = True
        Me.spdPPitcher.VerticalScroll.AutoRedraw = True
        Me.spdPPitcher.VerticalScroll.Enabled = False
        Me.spdPPitcher.VerticalScroll.LargeChange = 1
        Me.spdPPitcher.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spdPPitcher.VerticalScroll.Maximum = 18
        Me.spdPPitcher.VerticalScroll.Name = "vScrollBar"
        Me.spdPPitcher.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spdPPitcher.VerticalScroll.TabIndex = 17
        Me.spdPPitcher.VerticalScroll.Visible = False
        Me.spdPPitcher.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spdPPitcher.ZebraStripeMode = True
        ' 
        ' Panel5
        ' 
        Me.Panel5.Controls.Add(Me.btnDelPPitcher)
        Me.Panel5.Controls.Add(Me.btnAddPPitcher)
        Me.Panel5.Controls.Add(Me.txtPPitcher)
        Me.Panel5.Controls.Add(Me.FxLabel22)
        Me.Panel5.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel5.Location = New System.Drawing.Point(0, 0)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(407, 51)
        Me.Panel5.TabIndex = 0
        ' 
        ' btnDelPPitcher
        ' 
        Me.btnDelPPitcher.Location = New System.Drawing.Point(281, 3)
        Me.btnDelPPitcher.Name = "btnDelPPitcher"
        Me.btnDelPPitcher.Size = New System.Drawing.Size(67, 21)
        Me.btnDelPPitcher.TabIndex = 66
        Me.btnDelPPitcher.TabStop = False
        Me.btnDelPPitcher.Text = "行削除"
        Me.btnDelPPitcher.UseVisualStyleBackColor = True
        ' 
        ' btnAddPPitcher
        ' 
        Me.btnAddPPitcher.Location = New System.Drawing.Point(197, 3)
        Me.btnAddPPitcher.Name = "btnAddPPitcher"
        Me.btnAddPPitcher.Size = New System.Drawing.Size(67, 21)
        Me.btnAddPPitcher.TabIndex = 65
        Me.btnAddPPitcher.TabStop = False
        Me.btnAddPPitcher.Text = "行追加"
        Me.btnAddPPitcher.UseVisualStyleBackColor = True
        ' 
        ' txtPPitcher
        ' 
        Me.txtPPitcher.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPPitcher.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPPitcher.Location = New System.Drawing.Point(4, 28)
        Me.txtPPitcher.Name = "txtPPitcher"
        Me.txtPPitcher.ReadOnly = True
        Me.txtPPitcher.Size = New System.Drawing.Size(371, 22)
        Me.txtPPitcher.TabIndex = 62
        Me.txtPPitcher.TabStop = False
        ' 
        ' FxLabel22
        ' 
        Me.FxLabel22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel22.ForeColor = System.Drawing.Color.White
        Me.FxLabel22.ItemHeadline = True
        Me.FxLabel22.Location = New System.Drawing.Point(1, 0)
        Me.FxLabel22.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel22.Name = "FxLabel22"
        Me.FxLabel22.Size = New System.Drawing.Size(86, 22)
        Me.FxLabel22.TabIndex = 61
        Me.FxLabel22.Tag = "title"
        Me.FxLabel22.Text = "投手一覧"
        Me.FxLabel22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel22.UseMnemonic = False
        ' 
        ' SplitContainer5
        ' 
        Me.SplitContainer5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer5.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer5.Name = "SplitContainer5"
        Me.SplitContainer5.Orientation = System.Windows.Forms.Orientation.Horizontal
        ' 
        ' SplitContainer5.Panel1
        ' 
        Me.SplitContainer5.Panel1.AutoScroll = True
        Me.SplitContainer5.Panel1.Controls.Add(Me.GrpBatter)
        Me.SplitContainer5.Panel1.Controls.Add(Me.GrpBatterRecord)
        ' 
        ' SplitContainer5.Panel2
        ' 
        Me.SplitContainer5.Panel2.AutoScroll = True
        Me.SplitContainer5.Panel2.Controls.Add(Me.GrpPitcherRecord)
        Me.SplitContainer5.Size = New System.Drawing.Size(327, 617)
        Me.SplitContainer5.SplitterDistance = 351
        Me.SplitContainer5.TabIndex = 0
        ' 
        ' GrpBatter
        ' 
        Me.GrpBatter.Controls.Add(Me.txtBatterNUM)
        Me.GrpBatter.Controls.Add(Me.btnBatterSearch)
        Me.GrpBatter.Controls.Add(Me.Chk_Starting)
        Me.GrpBatter.Controls.Add(Me.txtBatterNM)
        Me.GrpBatter.Controls.Add(Me.CMB_BatterOrder)
        Me.GrpBatter.Controls.Add(Me.CMB_POSI4)
        Me.GrpBatter.Controls.Add(Me.FxLabel24)
        Me.GrpBatter.Controls.Add(Me.FxLabel25)
        Me.GrpBatter.Controls.Add(Me.CMB_POSI3)
        Me.GrpBatter.Controls.Add(Me.CMB_POSI2)
        Me.GrpBatter.Controls.Add(Me.CMB_POSI1)
        Me.GrpBatter.Controls.Add(Me.btnBatter)
        Me.GrpBatter.Controls.Add(Me.FxLabel26)
        Me.GrpBatter.Controls.Add(Me.FxRadioButton1)
        Me.GrpBatter.Location = New System.Drawing.Point(0, 0)
        Me.GrpBatter.Name = "GrpBatter"
        Me.GrpBatter.Size = New System.Drawing.Size(320, 155)
        Me.GrpBatter.TabIndex = 1
        Me.GrpBatter.TabStop = False
        Me.GrpBatter.Text = "打者情報"
        ' 
        ' txtBatterNUM
        ' 
        Me.txtBatterNUM.AllowSpace = False
        Me.txtBatterNUM.BackColor = System.Drawing.Color.White
        Me.txtBatterNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBatterNUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBatterNUM.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        Me.txtBatterNUM.Location = New System.Drawing.Point(95, 17)
        Me.txtBatterNUM.Name = "txtBatterNUM"
        Me.txtBatterNUM.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Numeric
        Me.txtBatterNUM.Size = New System.Drawing.Size(49, 22)
        Me.txtBatterNUM.TabIndex = 1
        ' 
        ' btnBatterSearch
        ' 
        Me.btnBatterSearch.Location = New System.Drawing.Point(95, 43)
        Me.btnBatterSearch.Name = "btnBatterSearch"
        Me.btnBatterSearch.Size = New System.Drawing.Size(49, 22)
        Me.btnBatterSearch.TabIndex = 2
        Me.btnBatterSearch.Text = "検索"
        Me.btnBatterSearch.UseVisualStyleBackColor = True
        ' 
        ' Chk_Starting
        ' 
        Me.Chk_Starting.AutoSize = True
        Me.Chk_Starting.Location = New System.Drawing.Point(146, 74)
        Me.Chk_Starting.Name = "Chk_Starting"
        Me.Chk_Starting.Size = New System.Drawing.Size(48, 16)
        Me.Chk_Starting.TabIndex = 4
        Me.Chk_Starting.Text = "先発"
        Me.Chk_Starting.UseVisualStyleBackColor = True
        ' 
        ' txtBatterNM
        ' 
        Me.txtBatterNM.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtBatterNM.Enabled = False
        Me.txtBatterNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBatterNM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBatterNM.Location = New System.Drawing.Point(151, 17)
        Me.txtBatterNM.Name = "txtBatterNM"
        Me.txtBatterNM.ReadOnly = True
        Me.txtBatterNM.Size = New System.Drawing.Size(146, 22)
        Me.txtBatterNM.TabIndex = 83
        Me.txtBatterNM.TabStop = False
        ' 
        ' CMB_BatterOrder
        ' 
        Me.CMB_BatterOrder.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CMB_BatterOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_BatterOrder.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CMB_BatterOrder.FormattingEnabled = True
        Me.CMB_BatterOrder.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CMB_BatterOrder.Location = New System.Drawing.Point(95, 69)
        Me.CMB_BatterOrder.Name = "CMB_BatterOrder"
        Me.CMB_BatterOrder.Size = New System.Drawing.Size(40, 23)
        Me.CMB_BatterOrder.TabIndex = 3
        ' 
        ' CMB_POSI4
        ' 
        Me.CMB_POSI4.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CMB_POSI4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_POSI4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CMB_POSI4.FormattingEnabled = True
        Me.CMB_POSI4.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CMB_POSI4.Location = New System.Drawing.Point(245, 99)
        Me.CMB_POSI4.Name = "CMB_POSI4"
        Me.CMB_POSI4.Size = New System.Drawing.Size(40, 23)
        Me.CMB_POSI4.TabIndex = 8
        ' 
        ' FxLabel24
        ' 
        Me.FxLabel24.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel24.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel24.ForeColor = System.Drawing.Color.White
        Me.FxLabel24.ItemHeadline = True
        Me.FxLabel24.Location = New System.Drawing.Point(3, 99)
        Me.FxLabel24.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel24.Name = "FxLabel24"
        Me.FxLabel24.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel24.TabIndex = 76
        Me.FxLabel24.Tag = "title"
        Me.FxLabel24.Text = "守備位置"
        Me.FxLabel24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel24.UseMnemonic = False
        ' 
        ' FxLabel25
        ' 
        Me.FxLabel25.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel25.ForeColor = System.Drawing.Color.White
        Me.FxLabel25.ItemHeadline = True
        Me.FxLabel25.Location = New System.Drawing.Point(3, 70)
        Me.FxLabel25.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel25.Name = "FxLabel25"
        Me.FxLabel25.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel25.TabIndex = 66
        Me.FxLabel25.Tag = "title"
        Me.FxLabel25.Text = "打順"
        Me.FxLabel25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel25.UseMnemonic = False
        ' 
        ' CMB_POSI3
        ' 
        Me.CMB_POSI3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CMB_POSI3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_POSI3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CMB_POSI3.FormattingEnabled = True
        Me.CMB_POSI3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CMB_POSI3.Location = New System.Drawing.Point(195, 99)
        Me.CMB_POSI3.Name = "CMB_POSI3"
        Me.CMB_POSI3.Size = New System.Drawing.Size(40, 23)
        Me.CMB_POSI3.TabIndex = 7
        ' 
        ' CMB_POSI2
        ' 
        Me.CMB_POSI2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CMB_POSI2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_POSI2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CMB_POSI2.FormattingEnabled = True
        Me.CMB_POSI2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CMB_POSI2.Location = New System.Drawing.Point(145, 99)
        Me.CMB_POSI2.Name = "CMB_POSI2"
        Me.CMB_POSI2.Size = New System.Drawing.Size(40, 23)
        Me.CMB_POSI2.TabIndex = 6
        ' 
        ' CMB_POSI1
        ' 
        Me.CMB_POSI1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CMB_POSI1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_POSI1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CMB_POSI1.FormattingEnabled = True
        Me.CMB_POSI1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CMB_POSI1.Location = New System.Drawing.Point(95, 99)
        Me.CMB_POSI1.Name = "CMB_POSI1"
        Me.CMB_POSI1.Size = New System.Drawing.Size(40, 23)
        Me.CMB_POSI1.TabIndex = 5
        ' 
        ' btnBatter
        ' 
        Me.btnBatter.Location = New System.Drawing.Point(3, 127)
        Me.btnBatter.Name = "btnBatter"
        Me.btnBatter.Size = New System.Drawing.Size(86, 24)
        Me.btnBatter.TabIndex = 9
        Me.btnBatter.Text = "打者情報更新"
        Me.btnBatter.UseVisualStyleBackColor = True
        ' 
        ' FxLabel26
        ' 
        Me.FxLabel26.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel26.ForeColor = System.Drawing.Color.White
        Me.FxLabel26.ItemHeadline = True
        Me.FxLabel26.Location = New System.Drawing.Point(3, 20)
        Me.FxLabel26.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel26.Name = "FxLabel26"
        Me.FxLabel26.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel26.TabIndex = 73
        Me.FxLabel26.Tag = "title"
        Me.FxLabel26.Text = "背番号"
        Me.FxLabel26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel26.UseMnemonic = False
        ' 
        ' FxRadioButton1
        ' 
        Me.FxRadioButton1.AutoSize = True
        Me.FxRadioButton1.DefaultValue = "0"
        Me.FxRadioButton1.Location = New System.Drawing.Point(536, 20)
        Me.FxRadioButton1.Name = "FxRadioButton1"
        Me.FxRadioButton1.Size = New System.Drawing.Size(114, 16)
        Me.FxRadioButton1.TabIndex = 1
        Me.FxRadioButton1.TabStop = True
        Me.FxRadioButton1.Text = "Hiballデータの読込"
        Me.FxRadioButton1.UseVisualStyleBackColor = True
        Me.FxRadioButton1.Visible = False
        ' 
        ' GrpBatterRecord
        ' 
        Me.GrpBatterRecord.Controls.Add(Me.Battinggrp)
        Me.GrpBatterRecord.Controls.Add(Me.FxLabel23)
        Me.GrpBatterRecord.Controls.Add(Me.cmbInning2)
        Me.GrpBatterRecord.Controls.Add(Me.FxLabel5)
        Me.GrpBatterRecord.Controls.Add(Me.FxLabel4)
        Me.GrpBatterRecord.Controls.Add(Me.cmbBatter2)
        Me.GrpBatterRecord.Controls.Add(Me.lbl16)
        Me.GrpBatterRecord.Controls.Add(Me.btnBatterClear)
        Me.GrpBatterRecord.Controls.Add(Me.FxLabel20)
        Me.GrpBatterRecord.Controls.Add(Me.FxLabel19)
        Me.GrpBatterRecord.Controls.Add(Me.cmbScore)
        Me.GrpBatterRecord.Controls.Add(Me.cmbResult2)
        Me.GrpBatterRecord.Controls.Add(Me.cmbResult1)
        Me.GrpBatterRecord.Controls.Add(Me.btnBatterRecord)
        Me.GrpBatterRecord.Controls.Add(Me.FxRadioButton5)
        Me.GrpBatterRecord.Location = New System.Drawing.Point(3, 162)
        Me.GrpBatterRecord.Name = "GrpBatterRecord"
        Me.GrpBatterRecord.Size = New System.Drawing.Size(316, 181)
        Me.GrpBatterRecord.TabIndex = 2
        Me.GrpBatterRecord.TabStop = False
        Me.GrpBatterRecord.Text = "打者成績"
        ' 
        ' Battinggrp
        ' 
        Me.Battinggrp.Controls.Add(Me.rdoBattingTyp4)
        Me.Battinggrp.Controls.Add(Me.rdoBattingTyp3)
        Me.Battinggrp.Controls.Add(Me.rdoBattingTyp2)
        Me.Battinggrp.Controls.Add(Me.rdoBattingTyp1)
        Me.Battinggrp.Controls.Add(Me.rdo02)
        Me.Battinggrp.Location = New System.Drawing.Point(5, 37)
        Me.Battinggrp.Name = "Battinggrp"
        Me.Battinggrp.Size = New System.Drawing.Size(300, 40)
    End Sub

End Class
