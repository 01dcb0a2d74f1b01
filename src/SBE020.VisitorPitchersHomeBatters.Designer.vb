Partial Class SBE020
    Inherits NCCommonLib.AbsInputForm

    '''<summary>
    '''InitializeComponent メソッドで必要なメソッドです。
    '''コード エディタで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim spc As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ce3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ce14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim re2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim re3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim spc41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc58 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc59 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc60 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc61 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc62 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc63 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spc64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell

        spc.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc.Column = 0
        spc.ForeColor = System.Drawing.Color.White
        spc.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc.Row = 0
        spc.Text = "選択"
        spc.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc2.Column = 1
        spc2.ForeColor = System.Drawing.Color.White
        spc2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc2.Row = 0
        spc2.Text = "登板"
        spc2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc3.Column = 2
        spc3.ForeColor = System.Drawing.Color.White
        spc3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc3.Row = 0
        spc3.Text = "検索"
        spc3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc4.Column = 3
        spc4.ForeColor = System.Drawing.Color.White
        spc4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc4.Row = 0
        spc4.Text = "氏名"
        spc4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc5.Column = 4
        spc5.ForeColor = System.Drawing.Color.White
        spc5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc5.Row = 0
        spc5.Text = "背番号"
        spc5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc6.Column = 5
        spc6.ColumnSpan = 1
        spc6.ForeColor = System.Drawing.Color.White
        spc6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc6.Row = 0
        spc6.Text = "投球回数"
        spc6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc7.Column = 7
        spc7.ForeColor = System.Drawing.Color.White
        spc7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc7.Row = 0
        spc7.Text = "失点"
        spc7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc8.Column = 8
        spc8.ForeColor = System.Drawing.Color.White
        spc8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc8.Row = 0
        spc8.Text = "自責点"
        spc8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc9.Column = 9
        spc9.ForeColor = System.Drawing.Color.White
        spc9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc9.Row = 0
        spc9.Text = "不正投球"
        spc9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc10.Column = 10
        spc10.ForeColor = System.Drawing.Color.White
        spc10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc10.Row = 0
        spc10.Text = "暴投"
        spc10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc11.Column = 11
        spc11.ForeColor = System.Drawing.Color.White
        spc11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc11.Row = 0
        spc11.Text = "通算防御率"
        spc11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc12.Column = 0
        spc12.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBoxCellType
        spc12.Edit = True
        spc12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc12.MappingName = "SELECT"
        spc12.Row = 1
        spc12.Text = "False"
        spc12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc13.Column = 1
        spc13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc13.MappingName = "ORDER"
        spc13.Row = 1
        spc13.TabStop = False
        spc13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc14.Column = 2
        spc14.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.ButtonCellType
        spc14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc14.MaxLength = 32672
        spc14.Row = 1
        spc14.TabStop = False
        spc14.Text = "検索"
        spc14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc15.Column = 3
        spc15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc15.MappingName = "PLAYER_NM"
        spc15.Row = 1
        spc15.TabStop = False
        spc15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc16.Column = 4
        spc16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc16.MappingName = "PLAYER_NUM"
        spc16.Row = 1
        spc16.TabStop = False
        spc16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc17.Column = 5
        spc17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc17.MappingName = "INNING"
        spc17.Row = 1
        spc17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc18.Column = 6
        spc18.FormatString = "/3"
        spc18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc18.MappingName = "INNING_n"
        spc18.Row = 1
        spc18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc19.Column = 7
        spc19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc19.MappingName = "GOAL"
        spc19.Row = 1
        spc19.TabStop = False
        spc19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc20.Column = 8
        spc20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc20.MappingName = "SELF_GOAL"
        spc20.Row = 1
        spc20.TabStop = False
        spc20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc21.Column = 9
        spc21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc21.MappingName = "UNFAIR"
        spc21.Row = 1
        spc21.TabStop = False
        spc21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc22.Column = 10
        spc22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc22.MappingName = "WILD"
        spc22.Row = 1
        spc22.TabStop = False
        spc22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc23.Column = 11
        spc23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc23.MappingName = "PITCHING_AVE"
        spc23.Row = 1
        spc23.TabStop = False
        spc23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spdFPitcher.SettingCells.Add(spc)
        spdFPitcher.SettingCells.Add(spc2)
        spdFPitcher.SettingCells.Add(spc3)
        spdFPitcher.SettingCells.Add(spc4)
        spdFPitcher.SettingCells.Add(spc5)
        spdFPitcher.SettingCells.Add(spc6)
        spdFPitcher.SettingCells.Add(spc7)
        spdFPitcher.SettingCells.Add(spc8)
        spdFPitcher.SettingCells.Add(spc9)
        spdFPitcher.SettingCells.Add(spc10)
        spdFPitcher.SettingCells.Add(spc11)
        spdFPitcher.SettingCells.Add(spc12)
        spdFPitcher.SettingCells.Add(spc13)
        spdFPitcher.SettingCells.Add(spc14)
        spdFPitcher.SettingCells.Add(spc15)
        spdFPitcher.SettingCells.Add(spc16)
        spdFPitcher.SettingCells.Add(spc17)
        spdFPitcher.SettingCells.Add(spc18)
        spdFPitcher.SettingCells.Add(spc19)
        spdFPitcher.SettingCells.Add(spc20)
        spdFPitcher.SettingCells.Add(spc21)
        spdFPitcher.SettingCells.Add(spc22)
        spdFPitcher.SettingCells.Add(spc23)
        Me.spdFPitcher.Size = New System.Drawing.Size(407, 208)
        Me.spdFPitcher.TabIndex = 15
        Me.spdFPitcher.TabStop = False
        Me.spdFPitcher.TitleColumnCount = 1
        Me.spdFPitcher.TitleRowCount = 1
        Me.spdFPitcher.TitleRowSelectKeepOut = True
        Me.spdFPitcher.VerticalScroll.AutoRedraw = True
        Me.spdFPitcher.VerticalScroll.Enabled = False
        Me.spdFPitcher.VerticalScroll.LargeChange = 15
        Me.spdFPitcher.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spdFPitcher.VerticalScroll.Maximum = 18
        Me.spdFPitcher.VerticalScroll.Name = "vScrollBar"
        Me.spdFPitcher.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spdFPitcher.VerticalScroll.TabIndex = 17
        Me.spdFPitcher.VerticalScroll.Visible = False
        Me.spdFPitcher.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spdFPitcher.ZebraStripeMode = True
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.btnDelFPitcher)
        Me.Panel2.Controls.Add(Me.btnAddFPitcher)
        Me.Panel2.Controls.Add(Me.txtFPitcher)
        Me.Panel2.Controls.Add(Me.FxLabel7)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(407, 51)
        Me.Panel2.TabIndex = 0
        '
        'btnDelFPitcher
        '
        Me.btnDelFPitcher.Location = New System.Drawing.Point(281, 3)
        Me.btnDelFPitcher.Name = "btnDelFPitcher"
        Me.btnDelFPitcher.Size = New System.Drawing.Size(67, 21)
        Me.btnDelFPitcher.TabIndex = 64
        Me.btnDelFPitcher.TabStop = False
        Me.btnDelFPitcher.Text = "行削除"
        Me.btnDelFPitcher.UseVisualStyleBackColor = True
        '
        'btnAddFPitcher
        '
        Me.btnAddFPitcher.Location = New System.Drawing.Point(197, 3)
        Me.btnAddFPitcher.Name = "btnAddFPitcher"
        Me.btnAddFPitcher.Size = New System.Drawing.Size(67, 21)
        Me.btnAddFPitcher.TabIndex = 63
        Me.btnAddFPitcher.TabStop = False
        Me.btnAddFPitcher.Text = "行追加"
        Me.btnAddFPitcher.UseVisualStyleBackColor = True
        '
        'txtFPitcher
        '
        Me.txtFPitcher.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFPitcher.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFPitcher.Location = New System.Drawing.Point(4, 25)
        Me.txtFPitcher.Name = "txtFPitcher"
        Me.txtFPitcher.ReadOnly = True
        Me.txtFPitcher.Size = New System.Drawing.Size(371, 22)
        Me.txtFPitcher.TabIndex = 62
        Me.txtFPitcher.TabStop = False
        '
        'FxLabel7
        '
        Me.FxLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel7.ForeColor = System.Drawing.Color.White
        Me.FxLabel7.ItemHeadline = True
        Me.FxLabel7.Location = New System.Drawing.Point(1, 0)
        Me.FxLabel7.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel7.Name = "FxLabel7"
        Me.FxLabel7.Size = New System.Drawing.Size(86, 22)
        Me.FxLabel7.TabIndex = 61
        Me.FxLabel7.Tag = "title"
        Me.FxLabel7.Text = "投手一覧"
        Me.FxLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel7.UseMnemonic = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.SplitContainer7)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(413, 591)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "後攻"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'SplitContainer7
        '
        Me.SplitContainer7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer7.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer7.Name = "SplitContainer7"
        Me.SplitContainer7.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer7.Panel1
        '
        Me.SplitContainer7.Panel1.Controls.Add(Me.spdPBatter)
        Me.SplitContainer7.Panel1.Controls.Add(Me.Panel4)
        '
        'SplitContainer7.Panel2
        '
        Me.SplitContainer7.Panel2.Controls.Add(Me.spdPPitcher)
        Me.SplitContainer7.Panel2.Controls.Add(Me.Panel5)
        Me.SplitContainer7.Size = New System.Drawing.Size(407, 585)
        Me.SplitContainer7.SplitterDistance = 321
        Me.SplitContainer7.TabIndex = 1
        '
        'spdPBatter
        '
        Me.spdPBatter.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spdPBatter.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.NextRow
        Me.spdPBatter.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.BackRow
        ce3.Lock = True
        ce3.Width = 25
        ce4.Lock = True
        ce4.Visible = False
        ce4.Width = 0
        ce5.Lock = True
        ce5.Width = 25
        ce6.Lock = True
        ce6.Width = 25
        ce7.Lock = True
        ce7.Visible = False
        ce7.Width = 0
        ce8.Lock = True
        ce8.Width = 170
        ce9.Lock = True
        ce9.Width = 40
        ce10.Lock = True
        ce10.Visible = False
        ce10.Width = 0
        ce11.Lock = True
        ce11.Width = 40
        ce12.Lock = True
        ce12.Width = 40
        ce13.Lock = True
        ce13.Width = 40
        ce14.Lock = True
        ce14.Width = 40
        Me.spdPBatter.Columns.Add(ce3)
        Me.spdPBatter.Columns.Add(ce4)
        Me.spdPBatter.Columns.Add(ce5)
        Me.spdPBatter.Columns.Add(ce6)
        Me.spdPBatter.Columns.Add(ce7)
        Me.spdPBatter.Columns.Add(ce8)
        Me.spdPBatter.Columns.Add(ce9)
        Me.spdPBatter.Columns.Add(ce10)
        Me.spdPBatter.Columns.Add(ce11)
        Me.spdPBatter.Columns.Add(ce12)
        Me.spdPBatter.Columns.Add(ce13)
        Me.spdPBatter.Columns.Add(ce14)
        Me.spdPBatter.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spdPBatter.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spdPBatter.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spdPBatter.HorizontalScroll.AutoRedraw = True
        Me.spdPBatter.HorizontalScroll.Enabled = True
        Me.spdPBatter.HorizontalScroll.LargeChange = 378
        Me.spdPBatter.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spdPBatter.HorizontalScroll.Maximum = 420
        Me.spdPBatter.HorizontalScroll.Name = "hScrollBar"
        Me.spdPBatter.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spdPBatter.HorizontalScroll.TabIndex = 16
        Me.spdPBatter.HorizontalScroll.Visible = False
        Me.spdPBatter.Location = New System.Drawing.Point(0, 60)
        Me.spdPBatter.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spdPBatter.Name = "spdPBatter"
        Me.spdPBatter.RecordCount = 1
        re2.Height = 35
        re2.Lock = True
        re3.Lock = True
        Me.spdPBatter.Rows.Add(re2)
        Me.spdPBatter.Rows.Add(re3)
        spc41.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc41.Column = 0
        spc41.ForeColor = System.Drawing.Color.White
        spc41.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc41.Row = 0
        spc41.Text = "選択"
        spc41.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc42.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc42.Column = 1
        spc42.ForeColor = System.Drawing.Color.White
        spc42.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc42.Row = 0
        spc42.Text = "ROW_NUM"
        spc42.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc43.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc43.Column = 2
        spc43.ForeColor = System.Drawing.Color.White
        spc43.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc43.Row = 0
        spc43.Text = "打順"
        spc43.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc44.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc44.Column = 3
        spc44.ForeColor = System.Drawing.Color.White
        spc44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc44.Row = 0
        spc44.Text = "先発"
        spc44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc45.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc45.Column = 4
        spc45.ForeColor = System.Drawing.Color.White
        spc45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc45.Row = 0
        spc45.Text = "検索"
        spc45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc46.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc46.Column = 5
        spc46.ForeColor = System.Drawing.Color.White
        spc46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc46.Row = 0
        spc46.Text = "氏名"
        spc46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc47.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc47.Column = 6
        spc47.ForeColor = System.Drawing.Color.White
        spc47.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc47.Row = 0
        spc47.Text = "背番号"
        spc47.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc48.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc48.Column = 7
        spc48.ForeColor = System.Drawing.Color.White
        spc48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc48.Row = 0
        spc48.Text = "通算打率"
        spc48.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc49.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc49.Column = 8
        spc49.ForeColor = System.Drawing.Color.White
        spc49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc49.Row = 0
        spc49.Text = "守備1"
        spc49.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc50.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc50.Column = 9
        spc50.ForeColor = System.Drawing.Color.White
        spc50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc50.Row = 0
        spc50.Text = "守備2"
        spc50.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc51.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc51.Column = 10
        spc51.ForeColor = System.Drawing.Color.White
        spc51.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc51.Row = 0
        spc51.Text = "守備3"
        spc51.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc52.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spc52.Column = 11
        spc52.ForeColor = System.Drawing.Color.White
        spc52.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc52.Row = 0
        spc52.Text = "END"
        spc52.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc53.Column = 0
        spc53.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBoxCellType
        spc53.Edit = True
        spc53.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc53.MappingName = "SELECT"
        spc53.Row = 1
        spc53.Text = "False"
        spc53.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc54.Column = 1
        spc54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc54.MappingName = "ROW_NUM"
        spc54.Row = 1
        spc54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc55.Column = 2
        spc55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc55.MappingName = "ORDER"
        spc55.Row = 1
        spc55.TabStop = False
        spc55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc56.Column = 3
        spc56.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBoxCellType
        spc56.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc56.MappingName = "STARTING"
        spc56.MaxLength = 2
        spc56.Row = 1
        spc56.Text = "False"
        spc56.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc57.Column = 4
        spc57.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.ButtonCellType
        spc57.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc57.MaxLength = 32672
        spc57.Row = 1
        spc57.TabStop = False
        spc57.Text = "検索"
        spc57.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc58.Column = 5
        spc58.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc58.MappingName = "PLAYER_NM"
        spc58.Row = 1
        spc58.TabStop = False
        spc58.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc59.Column = 6
        spc59.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc59.MappingName = "PLAYER_NUM"
        spc59.Row = 1
        spc59.TabStop = False
        spc59.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc60.Column = 7
        spc60.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc60.MappingName = "BATTING_AVE"
        spc60.Row = 1
        spc60.TabStop = False
        spc60.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc61.Column = 8
        spc61.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Upper
        spc61.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc61.MappingName = "POSI_1"
        spc61.Row = 1
        spc61.TabStop = False
        spc61.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc62.Column = 9
        spc62.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Upper
        spc62.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc62.MappingName = "POSI_2"
        spc62.Row = 1
        spc62.TabStop = False
        spc62.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc63.Column = 10
        spc63.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Upper
        spc63.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc63.MappingName = "POSI_3"
        spc63.Row = 1
        spc63.TabStop = False
        spc63.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spc64.Column = 11
        spc64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spc64.MappingName = "POSI_4"
        spc64.Row = 1
        spc64.TabStop = False
        spc64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spdPBatter.SettingCells.Add(spc41)
        spdPBatter.SettingCells.Add(spc42)
        spdPBatter.SettingCells.Add(spc43)
        spdPBatter.SettingCells.Add(spc44)
        spdPBatter.SettingCells.Add(spc45)
        spdPBatter.SettingCells.Add(spc46)
        spdPBatter.SettingCells.Add(spc47)
        spdPBatter.SettingCells.Add(spc48)
        spdPBatter.SettingCells.Add(spc49)
        spdPBatter.SettingCells.Add(spc50)
        spdPBatter.SettingCells.Add(spc51)
        spdPBatter.SettingCells.Add(spc52)
        spdPBatter.SettingCells.Add(spc53)
        spdPBatter.SettingCells.Add(spc54)
        spdPBatter.SettingCells.Add(spc55)
        spdPBatter.SettingCells.Add(spc56)
        spdPBatter.SettingCells.Add(spc57)
        spdPBatter.SettingCells.Add(spc58)
        spdPBatter.SettingCells.Add(spc59)
        spdPBatter.SettingCells.Add(spc60)
        spdPBatter.SettingCells.Add(spc61)
        spdPBatter.SettingCells.Add(spc62)
        spdPBatter.SettingCells.Add(spc63)
        spdPBatter.SettingCells.Add(spc64)
        Me.spdPBatter.Size = New System.Drawing.Size(407, 261)
        Me.spdPBatter.TabIndex = 15
        Me.spdPBatter.TabStop = False
        Me.spdPBatter.TitleColumnCount = 1
        Me.spdPBatter.TitleRowCount = 1
        Me.spdPBatter.TitleRowSelectKeepOut = True
        Me.spdPBatter.VerticalScroll.AutoRedraw = True
        Me.spdPBatter.VerticalScroll.Enabled = False
        Me.spdPBatter.VerticalScroll.LargeChange = 1
        Me.spdPBatter.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spdPBatter.VerticalScroll.Maximum = 18
        Me.spdPBatter.VerticalScroll.Name = "vScrollBar"
        Me.spdPBatter.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spdPBatter.VerticalScroll.TabIndex = 17
        Me.spdPBatter.VerticalScroll.Visible = False
        Me.spdPBatter.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spdPBatter.ZebraStripeMode = True
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.btnDownPBatter)
        Me.Panel4.Controls.Add(Me.btnUpPBatter)
        Me.Panel4.Controls.Add(Me.btnDelPBatter)
        Me.Panel4.Controls.Add(Me.btnAddPBatter)
        Me.Panel4.Controls.Add(Me.txtPBatter)
        Me.Panel4.Controls.Add(Me.FxLabel21)
        Me.Panel4.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel4.Location = New System.Drawing.Point(0, 0)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(407, 60)
        Me.Panel4.TabIndex = 0
        '
        'btnDownPBatter
        '
        Me.btnDownPBatter.Location = New System.Drawing.Point(126, 4)
        Me.btnDownPBatter.Name = "btnDownPBatter"
        Me.btnDownPBatter.Size = New System.Drawing.Size(27, 21)
        Me.btnDownPBatter.TabIndex = 66
        Me.btnDownPBatter.TabStop = False
        Me.btnDownPBatter.Text = "▼"
        Me.btnDownPBatter.UseVisualStyleBackColor = True
        '
        'btnUpPBatter
        '
        Me.btnUpPBatter.Location = New System.Drawing.Point(93, 4)
        Me.btnUpPBatter.Name = "btnUpPBatter"
        Me.btnUpPBatter.Size = New System.Drawing.Size(27, 21)
        Me.btnUpPBatter.TabIndex = 65
        Me.btnUpPBatter.TabStop = False
        Me.btnUpPBatter.Text = "▲"
        Me.btnUpPBatter.UseVisualStyleBackColor = True
        '
        'btnDelPBatter
        '
        Me.btnDelPBatter.Location = New System.Drawing.Point(281, 7)
        Me.btnDelPBatter.Name = "btnDelPBatter"
        Me.btnDelPBatter.Size = New System.Drawing.Size(67, 21)
        Me.btnDelPBatter.TabIndex = 64
        Me.btnDelPBatter.TabStop = False
        Me.btnDelPBatter.Text = "行削除"
        Me.btnDelPBatter.UseVisualStyleBackColor = True
        '
        'btnAddPBatter
        '
        Me.btnAddPBatter.Location = New System.Drawing.Point(197, 7)
        Me.btnAddPBatter.Name = "btnAddPBatter"
        Me.btnAddPBatter.Size = New System.Drawing.Size(67, 21)
        Me.btnAddPBatter.TabIndex = 63
        Me.btnAddPBatter.TabStop = False
    End Sub

End Class
