Partial Class SBE006
    Inherits NCCommonLib.AbsInputForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim acColumnElement_SP_10 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP_11 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP_12 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_0 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP1 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP2 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acRowElement_SP18 As New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim acRowElement_SP19 As New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim acMappingCell_SP20 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP36 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP45 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP80 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP85 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP88 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP96 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP97 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP98 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP21 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP22 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP23 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acColumnElement_SP24 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP25 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP26 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP27 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP28 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP29 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP30 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP31 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP32 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP33 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP34 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP35 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP37 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP38 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP39 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP40 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP42 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acColumnElement_SP43 As New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim acRowElement_SP46 As New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim acRowElement_SP47 As New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim acRowElement_SP48 As New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim acMappingCell_SP49 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP50 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP51 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP52 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP53 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP54 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP55 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP56 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP57 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP58 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP59 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP60 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP61 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP62 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP63 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP64 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP65 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP66 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP67 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP68 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP69 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP70 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP71 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP72 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP73 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP74 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP75 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP76 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP77 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP78 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP79 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP81 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP82 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP83 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP84 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP86 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP87 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP89 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP90 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP91 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP92 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP93 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP94 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP95 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP99 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP100 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP101 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP102 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP103 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP104 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP105 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP106 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP107 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim acMappingCell_SP108 As New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxBodyControl1 As New NC.Fx.Windows.Forms.FxBodyControl
        Dim FxBodyControl2 As New NC.Fx.Windows.Forms.FxBodyControl
        Dim FxBodyControl3 As New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxButton1 = New NC.Fx.Windows.Forms.FxButton
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.lbl27 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt07 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl26 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl21 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl20 = New NC.Fx.Windows.Forms.FxLabel
        Me.btn07 = New NC.Fx.Windows.Forms.FxButton
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton
        Me.cmb12 = New NC.Fx.Windows.Forms.FxComboBox
        Me.lbl22 = New NC.Fx.Windows.Forms.FxLabel
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.lbl23 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl24 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt06 = New NC.Fx.Windows.Forms.FxTextBox
        Me.txt05 = New NC.Fx.Windows.Forms.FxTextBox
        Me.txt04 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl25 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl11 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl10 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl09 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmb02 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox
        Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox
        Me.dat01 = New NC.Fx.Windows.Forms.FxDateBox
        Me.cmb10 = New NC.Fx.Windows.Forms.FxComboBox
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmb06 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb05 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb11 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb09 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb08 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb07 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb04 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmb03 = New NC.Fx.Windows.Forms.FxComboBox
        Me.lbl19 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl18 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl14 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl13 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl17 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl16 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl15 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl12 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl07 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnBack = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel
        Me.lblDel = New NC.Fx.Windows.Forms.FxLabel
        Me.btn_SelectDel = New NC.Fx.Windows.Forms.FxButton
        Me.pnl08 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.Header = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl02.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl07.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.pnl08.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.pnl03)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.pnl02.Size = New System.Drawing.Size(994, 168)
        Me.pnl02.TabIndex = 0
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        acColumnElement_SP_10.Lock = True
        acColumnElement_SP_10.Width = 70
        acColumnElement_SP_11.Lock = True
        acColumnElement_SP_12.Lock = True
        acColumnElement_SP_12.Width = 250
        acColumnElement_0.Lock = True
        acColumnElement_0.Width = 250
        acColumnElement_SP1.Width = 140
        acColumnElement_SP2.Width = 50
        Me.spd01.Columns.Add(acColumnElement_SP_10)
        Me.spd01.Columns.Add(acColumnElement_SP_11)
        Me.spd01.Columns.Add(acColumnElement_SP_12)
        Me.spd01.Columns.Add(acColumnElement_0)
        Me.spd01.Columns.Add(acColumnElement_SP1)
        Me.spd01.Columns.Add(acColumnElement_SP2)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 110)
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(949, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 29)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.RecordCount = 1
        acRowElement_SP18.Height = 23
        acRowElement_SP18.Lock = True
        acRowElement_SP19.Lock = True
        Me.spd01.Rows.Add(acRowElement_SP18)
        Me.spd01.Rows.Add(acRowElement_SP19)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.CELL_SELECT
        acMappingCell_SP20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP20.Column = 0
        acMappingCell_SP20.ForeColor = System.Drawing.Color.White
        acMappingCell_SP20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP20.Row = 0
        acMappingCell_SP20.Text = "試合番号"
        acMappingCell_SP20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP36.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP36.Column = 1
        acMappingCell_SP36.ForeColor = System.Drawing.Color.White
        acMappingCell_SP36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP36.Row = 0
        acMappingCell_SP36.Text = "試合日"
        acMappingCell_SP36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP45.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP45.Column = 2
        acMappingCell_SP45.ForeColor = System.Drawing.Color.White
        acMappingCell_SP45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP45.Row = 0
        acMappingCell_SP45.Text = "先攻チーム名"
        acMappingCell_SP45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP80.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP80.Column = 3
        acMappingCell_SP80.ForeColor = System.Drawing.Color.White
        acMappingCell_SP80.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP80.Row = 0
        acMappingCell_SP80.Text = "後攻チーム名"
        acMappingCell_SP80.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP85.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP85.Column = 4
        acMappingCell_SP85.ForeColor = System.Drawing.Color.White
        acMappingCell_SP85.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP85.Row = 0
        acMappingCell_SP85.Text = "総合チェック結果"
        acMappingCell_SP85.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP88.Column = 0
        acMappingCell_SP88.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP88.MappingName = "GAME_NO"
        acMappingCell_SP88.Row = 1
        acMappingCell_SP88.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP96.Column = 1
        acMappingCell_SP96.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.DATETIME_CONTROL
        acMappingCell_SP96.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP96.MappingName = "GAME_DAY"
        acMappingCell_SP96.Row = 1
        acMappingCell_SP96.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP97.Column = 2
        acMappingCell_SP97.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP97.MappingName = "TEAM_NM_S"
        acMappingCell_SP97.Row = 1
        acMappingCell_SP97.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP98.Column = 3
        acMappingCell_SP98.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP98.MappingName = "TEAM_NM_E"
        acMappingCell_SP98.Row = 1
        acMappingCell_SP98.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP21.Column = 4
        acMappingCell_SP21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP21.MappingName = "TOTAL_CHECK"
        acMappingCell_SP21.Row = 1
        acMappingCell_SP21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP22.Column = 5
        acMappingCell_SP22.ForeColor = System.Drawing.Color.White
        acMappingCell_SP22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP22.Row = 0
        acMappingCell_SP22.Text = "削除"
        acMappingCell_SP22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP23.Column = 5
        acMappingCell_SP23.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CHECKBOX_CONTROL
        acMappingCell_SP23.Edit = True
        acMappingCell_SP23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP23.MappingName = "CHECK"
        acMappingCell_SP23.Row = 1
        acMappingCell_SP23.Text = "False"
        acMappingCell_SP23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(acMappingCell_SP20)
        Me.spd01.SettingCells.Add(acMappingCell_SP36)
        Me.spd01.SettingCells.Add(acMappingCell_SP45)
        Me.spd01.SettingCells.Add(acMappingCell_SP80)
        Me.spd01.SettingCells.Add(acMappingCell_SP85)
        Me.spd01.SettingCells.Add(acMappingCell_SP88)
        Me.spd01.SettingCells.Add(acMappingCell_SP96)
        Me.spd01.SettingCells.Add(acMappingCell_SP97)
        Me.spd01.SettingCells.Add(acMappingCell_SP98)
        Me.spd01.SettingCells.Add(acMappingCell_SP21)
        Me.spd01.SettingCells.Add(acMappingCell_SP22)
        Me.spd01.SettingCells.Add(acMappingCell_SP23)
        Me.spd01.Size = New System.Drawing.Size(970, 131)
        Me.spd01.TabIndex = 1
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(949, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 110)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'pnl03
        '
        Me.pnl03.BackColor = System.Drawing.Color.White
        Me.pnl03.Controls.Add(Me.lbl01)
        Me.pnl03.Controls.Add(Me.txt01)
        Me.pnl03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl03.Location = New System.Drawing.Point(10, 4)
        Me.pnl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.pnl03.Size = New System.Drawing.Size(970, 25)
        Me.pnl03.TabIndex = 0
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(0, 0)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl01.Size = New System.Drawing.Size(140, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = "title"
        Me.lbl01.Text = "試合番号"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.AllowSpace = False
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt01.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HANKAKUSU
        Me.txt01.Location = New System.Drawing.Point(144, 0)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Number_Hankaku
        Me.txt01.Size = New System.Drawing.Size(50, 22)
        Me.txt01.TabIndex = 1
        '
        'pnl05
        '
        Me.pnl05.BackColor = System.Drawing.Color.White
        Me.pnl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl05.Controls.Add(Me.FxButton1)
        Me.pnl05.Controls.Add(Me.btn03)
        Me.pnl05.Controls.Add(Me.btn02)
        Me.pnl05.Controls.Add(Me.btn01)
        Me.pnl05.Controls.Add(Me.lbl27)
        Me.pnl05.Controls.Add(Me.txt07)
        Me.pnl05.Controls.Add(Me.lbl26)
        Me.pnl05.Controls.Add(Me.lbl21)
        Me.pnl05.Controls.Add(Me.lbl20)
        Me.pnl05.Controls.Add(Me.btn07)
        Me.pnl05.Controls.Add(Me.btn06)
        Me.pnl05.Controls.Add(Me.btn05)
        Me.pnl05.Controls.Add(Me.cmb12)
        Me.pnl05.Controls.Add(Me.lbl22)
        Me.pnl05.Controls.Add(Me.btn04)
        Me.pnl05.Controls.Add(Me.spd02)
        Me.pnl05.Controls.Add(Me.lbl23)
        Me.pnl05.Controls.Add(Me.lbl24)
        Me.pnl05.Controls.Add(Me.txt06)
        Me.pnl05.Controls.Add(Me.txt05)
        Me.pnl05.Controls.Add(Me.txt04)
        Me.pnl05.Controls.Add(Me.lbl25)
        Me.pnl05.Controls.Add(Me.lbl11)
        Me.pnl05.Controls.Add(Me.lbl10)
        Me.pnl05.Controls.Add(Me.lbl09)
        Me.pnl05.Controls.Add(Me.lbl08)
        Me.pnl05.Controls.Add(Me.cmb02)
        Me.pnl05.Controls.Add(Me.cmb01)
        Me.pnl05.Controls.Add(Me.txt03)
        Me.pnl05.Controls.Add(Me.lbl06)
        Me.pnl05.Controls.Add(Me.lbl05)
        Me.pnl05.Controls.Add(Me.lbl04)
        Me.pnl05.Controls.Add(Me.txt02)
        Me.pnl05.Controls.Add(Me.dat01)
        Me.pnl05.Controls.Add(Me.cmb10)
        Me.pnl05.Controls.Add(Me.lbl02)
        Me.pnl05.Controls.Add(Me.cmb06)
        Me.pnl05.Controls.Add(Me.cmb05)
        Me.pnl05.Controls.Add(Me.cmb11)
        Me.pnl05.Controls.Add(Me.cmb09)
        Me.pnl05.Controls.Add(Me.cmb08)
        Me.pnl05.Controls.Add(Me.cmb07)
        Me.pnl05.Controls.Add(Me.cmb04)
        Me.pnl05.Controls.Add(Me.cmb03)
        Me.pnl05.Controls.Add(Me.lbl19)
        Me.pnl05.Controls.Add(Me.lbl18)
        Me.pnl05.Controls.Add(Me.lbl14)
        Me.pnl05.Controls.Add(Me.lbl13)
        Me.pnl05.Controls.Add(Me.lbl17)
        Me.pnl05.Controls.Add(Me.lbl16)
        Me.pnl05.Controls.Add(Me.lbl15)
        Me.pnl05.Controls.Add(Me.lbl12)
        Me.pnl05.Controls.Add(Me.lbl07)
        Me.pnl05.Controls.Add(Me.lbl03)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl05.Location = New System.Drawing.Point(0, 8)
        Me.pnl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(994, 437)
        Me.pnl05.TabIndex = 0
        '
        'FxButton1
        '
        Me.FxButton1.BackColor = System.Drawing.Color.White
        Me.FxButton1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxButton1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.FxButton1.Location = New System.Drawing.Point(831, 242)
        Me.FxButton1.Name = "FxButton1"
        Me.FxButton1.Size = New System.Drawing.Size(150, 23)
        Me.FxButton1.TabIndex = 48
        Me.FxButton1.Text = "リアルタイム入力"
        Me.FxButton1.UseVisualStyleBackColor = True
        '
        'btn03
        '
        Me.btn03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn03.Location = New System.Drawing.Point(343, 242)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(307, 23)
        Me.btn03.TabIndex = 47
        Me.btn03.Text = "大会速報の編集・印刷"
        Me.btn03.UseVisualStyleBackColor = True
        '
        'btn02
        '
        Me.btn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn02.Location = New System.Drawing.Point(187, 242)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(150, 23)
        Me.btn02.TabIndex = 46
        Me.btn02.Text = "記録の入力"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(12, 242)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(169, 23)
        Me.btn01.TabIndex = 45
        Me.btn01.Text = "打順表の編集・印刷"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'lbl27
        '
        Me.lbl27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl27.ItemHeadline = True
        Me.lbl27.Location = New System.Drawing.Point(549, 214)
        Me.lbl27.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl27.Name = "lbl27"
        Me.lbl27.Size = New System.Drawing.Size(55, 22)
        Me.lbl27.TabIndex = 42
        Me.lbl27.Text = "回から"
        Me.lbl27.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl27.UseMnemonic = False
        '
        'txt07
        '
        Me.txt07.AllowSpace = False
        Me.txt07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt07.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt07.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HANKAKUSU
        Me.txt07.Location = New System.Drawing.Point(514, 213)
        Me.txt07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt07.MaxLength = 2
        Me.txt07.Name = "txt07"
        Me.txt07.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Number_Hankaku
        Me.txt07.Size = New System.Drawing.Size(35, 22)
        Me.txt07.TabIndex = 41
        Me.txt07.TabStop = False
        '
        'lbl26
        '
        Me.lbl26.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl26.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl26.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl26.Location = New System.Drawing.Point(220, 214)
        Me.lbl26.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl26.Name = "lbl26"
        Me.lbl26.Size = New System.Drawing.Size(81, 22)
        Me.lbl26.TabIndex = 39
        Me.lbl26.Text = "XXX回から"
        Me.lbl26.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl26.UseMnemonic = False
        Me.lbl26.Value = "XXX回から"
        '
        'lbl21
        '
        Me.lbl21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl21.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl21.ForeColor = System.Drawing.Color.White
        Me.lbl21.ItemHeadline = True
        Me.lbl21.Location = New System.Drawing.Point(305, 214)
        Me.lbl21.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl21.Name = "lbl21"
        Me.lbl21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl21.Size = New System.Drawing.Size(205, 22)
        Me.lbl21.TabIndex = 40
        Me.lbl21.Tag = "title"
        Me.lbl21.Text = "この試合のタイブレーク"
        Me.lbl21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl21.UseMnemonic = False
        '
        'lbl20
        '
        Me.lbl20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl20.ForeColor = System.Drawing.Color.White
        Me.lbl20.ItemHeadline = True
        Me.lbl20.Location = New System.Drawing.Point(11, 214)
        Me.lbl20.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl20.Name = "lbl20"
        Me.lbl20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl20.Size = New System.Drawing.Size(205, 22)
        Me.lbl20.TabIndex = 38
        Me.lbl20.Tag = "title"
        Me.lbl20.Text = "大会規定のタイブレーク"
        Me.lbl20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl20.UseMnemonic = False
        '
        'btn07
        '
        Me.btn07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn07.Location = New System.Drawing.Point(849, 274)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(133, 23)
        Me.btn07.TabIndex = 51
        Me.btn07.Text = "没収試合クリア"
        Me.btn07.UseVisualStyleBackColor = True
        '
        'btn06
        '
        Me.btn06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn06.Location = New System.Drawing.Point(684, 274)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(159, 23)
        Me.btn06.TabIndex = 50
        Me.btn06.Text = "没収試合 後攻勝ち"
        Me.btn06.UseVisualStyleBackColor = True
        '
        'btn05
        '
        Me.btn05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn05.Location = New System.Drawing.Point(519, 274)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(159, 23)
        Me.btn05.TabIndex = 49
        Me.btn05.Text = "没収試合 先攻勝ち"
        Me.btn05.UseVisualStyleBackColor = True
        '
        'cmb12
        '
        Me.cmb12.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb12.FormattingEnabled = True
        Me.cmb12.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb12.Items.AddRange(New Object() {"得点差コールド", "時間切れコールド", "引き分け", "没収試合", "棄権", "７回からタイブレーカー", "６回からタイブレーカー", "５回からタイブレーカー", "４回からタイブレーカー", "３回からタイブレーカー"})
        Me.cmb12.Location = New System.Drawing.Point(746, 212)
        Me.cmb12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb12.Name = "cmb12"
        Me.cmb12.Size = New System.Drawing.Size(243, 23)
        Me.cmb12.TabIndex = 44
        '
        'lbl22
        '
        Me.lbl22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl22.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl22.ForeColor = System.Drawing.Color.White
        Me.lbl22.ItemHeadline = True
        Me.lbl22.Location = New System.Drawing.Point(606, 214)
        Me.lbl22.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl22.Name = "lbl22"
        Me.lbl22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl22.Size = New System.Drawing.Size(138, 22)
        Me.lbl22.TabIndex = 43
        Me.lbl22.Tag = "title"
        Me.lbl22.Text = "コメント"
        Me.lbl22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl22.UseMnemonic = False
        '
        'btn04
        '
        Me.btn04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn04.Location = New System.Drawing.Point(11, 274)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(133, 23)
        Me.btn04.TabIndex = 48
        Me.btn04.Text = "先攻後攻入替え"
        Me.btn04.UseVisualStyleBackColor = True
        '
        'spd02
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd02.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.TAB_KEY
        Me.spd02.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.SHIFT_TAB_KEY
        acColumnElement_SP24.Lock = True
        acColumnElement_SP24.Width = 50
        acColumnElement_SP25.Lock = True
        acColumnElement_SP25.Width = 250
        acColumnElement_SP26.Lock = True
        acColumnElement_SP26.Width = 40
        acColumnElement_SP27.Lock = True
        acColumnElement_SP27.Width = 40
        acColumnElement_SP28.Lock = True
        acColumnElement_SP28.Width = 40
        acColumnElement_SP29.Lock = True
        acColumnElement_SP29.Width = 40
        acColumnElement_SP30.Lock = True
        acColumnElement_SP30.Width = 40
        acColumnElement_SP31.Lock = True
        acColumnElement_SP31.Width = 40
        acColumnElement_SP32.Lock = True
        acColumnElement_SP32.Width = 40
        acColumnElement_SP33.Lock = True
        acColumnElement_SP33.Width = 40
        acColumnElement_SP34.Lock = True
        acColumnElement_SP34.Width = 40
        acColumnElement_SP35.Lock = True
        acColumnElement_SP35.Width = 40
        acColumnElement_SP37.Lock = True
        acColumnElement_SP37.Width = 40
        acColumnElement_SP38.Lock = True
        acColumnElement_SP38.Width = 40
        acColumnElement_SP39.Lock = True
        acColumnElement_SP39.Width = 40
        acColumnElement_SP40.Lock = True
        acColumnElement_SP40.Width = 40
        acColumnElement_SP42.Lock = True
        acColumnElement_SP42.Width = 50
        acColumnElement_SP43.Lock = True
        acColumnElement_SP43.Width = 0
        Me.spd02.Columns.Add(acColumnElement_SP24)
        Me.spd02.Columns.Add(acColumnElement_SP25)
        Me.spd02.Columns.Add(acColumnElement_SP26)
        Me.spd02.Columns.Add(acColumnElement_SP27)
        Me.spd02.Columns.Add(acColumnElement_SP28)
        Me.spd02.Columns.Add(acColumnElement_SP29)
        Me.spd02.Columns.Add(acColumnElement_SP30)
        Me.spd02.Columns.Add(acColumnElement_SP31)
        Me.spd02.Columns.Add(acColumnElement_SP32)
        Me.spd02.Columns.Add(acColumnElement_SP33)
        Me.spd02.Columns.Add(acColumnElement_SP34)
        Me.spd02.Columns.Add(acColumnElement_SP35)
        Me.spd02.Columns.Add(acColumnElement_SP37)
        Me.spd02.Columns.Add(acColumnElement_SP38)
        Me.spd02.Columns.Add(acColumnElement_SP39)
        Me.spd02.Columns.Add(acColumnElement_SP40)
        Me.spd02.Columns.Add(acColumnElement_SP42)
        Me.spd02.Columns.Add(acColumnElement_SP43)
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(0, 98)
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(951, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = True
        Me.spd02.Location = New System.Drawing.Point(11, 298)
        Me.spd02.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd02.Name = "spd02"
        Me.spd02.RecordCount = 1
        acRowElement_SP46.Height = 23
        acRowElement_SP46.Lock = True
        acRowElement_SP47.Height = 23
        acRowElement_SP47.Lock = True
        acRowElement_SP48.Height = 23
        acRowElement_SP48.Lock = True
        Me.spd02.Rows.Add(acRowElement_SP46)
        Me.spd02.Rows.Add(acRowElement_SP47)
        Me.spd02.Rows.Add(acRowElement_SP48)
        acMappingCell_SP49.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP49.Column = 0
        acMappingCell_SP49.ForeColor = System.Drawing.Color.White
        acMappingCell_SP49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP49.Row = 0
        acMappingCell_SP49.RowSpan = 1
        acMappingCell_SP49.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP50.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP50.Column = 1
        acMappingCell_SP50.ForeColor = System.Drawing.Color.White
        acMappingCell_SP50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP50.Row = 0
        acMappingCell_SP50.RowSpan = 1
        acMappingCell_SP50.Text = "チーム名"
        acMappingCell_SP50.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP51.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP51.Column = 2
        acMappingCell_SP51.ColumnSpan = 14
        acMappingCell_SP51.ForeColor = System.Drawing.Color.White
        acMappingCell_SP51.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP51.Row = 0
        acMappingCell_SP51.Text = "イニング"
        acMappingCell_SP51.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP52.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP52.Column = 3
        acMappingCell_SP52.ForeColor = System.Drawing.Color.White
        acMappingCell_SP52.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP52.Row = 0
        acMappingCell_SP52.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP53.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP53.Column = 4
        acMappingCell_SP53.ForeColor = System.Drawing.Color.White
        acMappingCell_SP53.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP53.Row = 0
        acMappingCell_SP53.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP54.Column = 5
        acMappingCell_SP54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP54.Row = 0
        acMappingCell_SP54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP55.Column = 6
        acMappingCell_SP55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP55.Row = 0
        acMappingCell_SP55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP56.Column = 7
        acMappingCell_SP56.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP56.Row = 0
        acMappingCell_SP56.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP57.Column = 8
        acMappingCell_SP57.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP57.Row = 0
        acMappingCell_SP57.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP58.Column = 9
        acMappingCell_SP58.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP58.Row = 0
        acMappingCell_SP58.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP59.Column = 10
        acMappingCell_SP59.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP59.Row = 0
        acMappingCell_SP59.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP60.Column = 11
        acMappingCell_SP60.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP60.Row = 0
        acMappingCell_SP60.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP61.Column = 12
        acMappingCell_SP61.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP61.Row = 0
        acMappingCell_SP61.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP62.Column = 13
        acMappingCell_SP62.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP62.Row = 0
        acMappingCell_SP62.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP63.Column = 14
        acMappingCell_SP63.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP63.Row = 0
        acMappingCell_SP63.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP64.Column = 15
        acMappingCell_SP64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP64.Row = 0
        acMappingCell_SP64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP65.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP65.Column = 16
        acMappingCell_SP65.ForeColor = System.Drawing.Color.White
        acMappingCell_SP65.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP65.Row = 0
        acMappingCell_SP65.RowSpan = 1
        acMappingCell_SP65.Text = "合計"
        acMappingCell_SP65.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP66.Column = 17
        acMappingCell_SP66.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP66.Row = 0
        acMappingCell_SP66.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP67.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP67.Column = 0
        acMappingCell_SP67.ForeColor = System.Drawing.Color.White
        acMappingCell_SP67.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP67.Row = 1
        acMappingCell_SP67.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP68.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP68.Column = 1
        acMappingCell_SP68.ForeColor = System.Drawing.Color.White
        acMappingCell_SP68.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP68.Row = 1
        acMappingCell_SP68.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP69.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP69.Column = 2
        acMappingCell_SP69.ForeColor = System.Drawing.Color.White
        acMappingCell_SP69.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP69.Row = 1
        acMappingCell_SP69.Text = "１"
        acMappingCell_SP69.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP70.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP70.Column = 3
        acMappingCell_SP70.ForeColor = System.Drawing.Color.White
        acMappingCell_SP70.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP70.Row = 1
        acMappingCell_SP70.Text = "２"
        acMappingCell_SP70.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP71.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP71.Column = 4
        acMappingCell_SP71.ForeColor = System.Drawing.Color.White
        acMappingCell_SP71.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP71.Row = 1
        acMappingCell_SP71.Text = "３"
        acMappingCell_SP71.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP72.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP72.Column = 5
        acMappingCell_SP72.ForeColor = System.Drawing.Color.White
        acMappingCell_SP72.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP72.Row = 1
        acMappingCell_SP72.Text = "４"
        acMappingCell_SP72.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP73.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP73.Column = 6
        acMappingCell_SP73.ForeColor = System.Drawing.Color.White
        acMappingCell_SP73.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP73.Row = 1
        acMappingCell_SP73.Text = "５"
        acMappingCell_SP73.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP74.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP74.Column = 7
        acMappingCell_SP74.ForeColor = System.Drawing.Color.White
        acMappingCell_SP74.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP74.Row = 1
        acMappingCell_SP74.Text = "６"
        acMappingCell_SP74.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP75.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP75.Column = 8
        acMappingCell_SP75.ForeColor = System.Drawing.Color.White
        acMappingCell_SP75.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP75.Row = 1
        acMappingCell_SP75.Text = "７"
        acMappingCell_SP75.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP76.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP76.Column = 9
        acMappingCell_SP76.ForeColor = System.Drawing.Color.White
        acMappingCell_SP76.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP76.Row = 1
        acMappingCell_SP76.Text = "８"
        acMappingCell_SP76.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP77.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP77.Column = 10
        acMappingCell_SP77.ForeColor = System.Drawing.Color.White
        acMappingCell_SP77.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP77.Row = 1
        acMappingCell_SP77.Text = "９"
        acMappingCell_SP77.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP78.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP78.Column = 11
        acMappingCell_SP78.ForeColor = System.Drawing.Color.White
        acMappingCell_SP78.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP78.Row = 1
        acMappingCell_SP78.Text = "１０"
        acMappingCell_SP78.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP79.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP79.Column = 12
        acMappingCell_SP79.ForeColor = System.Drawing.Color.White
        acMappingCell_SP79.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP79.Row = 1
        acMappingCell_SP79.Text = "１１"
        acMappingCell_SP79.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP81.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP81.Column = 13
        acMappingCell_SP81.ForeColor = System.Drawing.Color.White
        acMappingCell_SP81.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP81.Row = 1
        acMappingCell_SP81.Text = "１２"
        acMappingCell_SP81.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP82.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP82.Column = 14
        acMappingCell_SP82.ForeColor = System.Drawing.Color.White
        acMappingCell_SP82.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP82.Row = 1
        acMappingCell_SP82.Text = "１３"
        acMappingCell_SP82.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP83.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP83.Column = 15
        acMappingCell_SP83.ForeColor = System.Drawing.Color.White
        acMappingCell_SP83.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP83.Row = 1
        acMappingCell_SP83.Text = "１４"
        acMappingCell_SP83.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP84.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP84.Column = 16
        acMappingCell_SP84.ForeColor = System.Drawing.Color.White
        acMappingCell_SP84.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP84.Row = 1
        acMappingCell_SP84.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP86.Column = 17
        acMappingCell_SP86.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP86.Row = 1
        acMappingCell_SP86.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP87.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        acMappingCell_SP87.Column = 0
        acMappingCell_SP87.ForeColor = System.Drawing.Color.White
        acMappingCell_SP87.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP87.Row = 2
        acMappingCell_SP87.TabStop = False
        acMappingCell_SP87.Text = "先攻"
        acMappingCell_SP87.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP89.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        acMappingCell_SP89.Column = 1
        acMappingCell_SP89.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.COMBOBOX_CONTROL
        acMappingCell_SP89.DisplayMember = "チーム名"
        acMappingCell_SP89.Edit = True
        acMappingCell_SP89.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP89.MappingName = "TEAM_NM"
        acMappingCell_SP89.Row = 2
        acMappingCell_SP89.ValueMember = "チーム番号"
        acMappingCell_SP89.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP90.Column = 2
        acMappingCell_SP90.Edit = True
        acMappingCell_SP90.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP90.MappingName = "INNING1"
        acMappingCell_SP90.MaxLength = 3
        acMappingCell_SP90.Row = 2
        acMappingCell_SP90.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP91.Column = 3
        acMappingCell_SP91.Edit = True
        acMappingCell_SP91.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP91.MappingName = "INNING2"
        acMappingCell_SP91.MaxLength = 3
        acMappingCell_SP91.Row = 2
        acMappingCell_SP91.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP92.Column = 4
        acMappingCell_SP92.Edit = True
        acMappingCell_SP92.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP92.MappingName = "INNING3"
        acMappingCell_SP92.MaxLength = 3
        acMappingCell_SP92.Row = 2
        acMappingCell_SP92.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP93.Column = 5
        acMappingCell_SP93.Edit = True
        acMappingCell_SP93.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP93.MappingName = "INNING4"
        acMappingCell_SP93.MaxLength = 3
        acMappingCell_SP93.Row = 2
        acMappingCell_SP93.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP94.Column = 6
        acMappingCell_SP94.Edit = True
        acMappingCell_SP94.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP94.MappingName = "INNING5"
        acMappingCell_SP94.MaxLength = 3
        acMappingCell_SP94.Row = 2
        acMappingCell_SP94.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP95.Column = 7
        acMappingCell_SP95.Edit = True
        acMappingCell_SP95.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP95.MappingName = "INNING6"
        acMappingCell_SP95.MaxLength = 3
        acMappingCell_SP95.Row = 2
        acMappingCell_SP95.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP99.Column = 8
        acMappingCell_SP99.Edit = True
        acMappingCell_SP99.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP99.MappingName = "INNING7"
        acMappingCell_SP99.MaxLength = 3
        acMappingCell_SP99.Row = 2
        acMappingCell_SP99.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP100.Column = 9
        acMappingCell_SP100.Edit = True
        acMappingCell_SP100.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP100.MappingName = "INNING8"
        acMappingCell_SP100.MaxLength = 3
        acMappingCell_SP100.Row = 2
        acMappingCell_SP100.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP101.Column = 10
        acMappingCell_SP101.Edit = True
        acMappingCell_SP101.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP101.MappingName = "INNING9"
        acMappingCell_SP101.MaxLength = 3
        acMappingCell_SP101.Row = 2
        acMappingCell_SP101.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP102.Column = 11
        acMappingCell_SP102.Edit = True
        acMappingCell_SP102.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP102.MappingName = "INNING10"
        acMappingCell_SP102.MaxLength = 3
        acMappingCell_SP102.Row = 2
        acMappingCell_SP102.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP103.Column = 12
        acMappingCell_SP103.Edit = True
        acMappingCell_SP103.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP103.MappingName = "INNING11"
        acMappingCell_SP103.MaxLength = 3
        acMappingCell_SP103.Row = 2
        acMappingCell_SP103.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP104.Column = 13
        acMappingCell_SP104.Edit = True
        acMappingCell_SP104.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP104.MappingName = "INNING12"
        acMappingCell_SP104.MaxLength = 3
        acMappingCell_SP104.Row = 2
        acMappingCell_SP104.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP105.Column = 14
        acMappingCell_SP105.Edit = True
        acMappingCell_SP105.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP105.MappingName = "INNING13"
        acMappingCell_SP105.MaxLength = 3
        acMappingCell_SP105.Row = 2
        acMappingCell_SP105.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP106.Column = 15
        acMappingCell_SP106.Edit = True
        acMappingCell_SP106.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP106.MappingName = "INNING14"
        acMappingCell_SP106.MaxLength = 3
        acMappingCell_SP106.Row = 2
        acMappingCell_SP106.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP107.Column = 16
        acMappingCell_SP107.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP107.MappingName = "TOTAL"
        acMappingCell_SP107.Row = 2
        acMappingCell_SP107.TabStop = False
        acMappingCell_SP107.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        acMappingCell_SP108.Column = 17
        acMappingCell_SP108.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        acMappingCell_SP108.MappingName = "TEAM_NO"
        acMappingCell_SP108.Row = 2
        acMappingCell_SP108.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(acMappingCell_SP49)
        Me.spd02.SettingCells.Add(acMappingCell_SP50)
        Me.spd02.SettingCells.Add(acMappingCell_SP51)
        Me.spd02.SettingCells.Add(acMappingCell_SP52)
        Me.spd02.SettingCells.Add(acMappingCell_SP53)
        Me.spd02.SettingCells.Add(acMappingCell_SP54)
        Me.spd02.SettingCells.Add(acMappingCell_SP55)
        Me.spd02.SettingCells.Add(acMappingCell_SP56)
        Me.spd02.SettingCells.Add(acMappingCell_SP57)
        Me.spd02.SettingCells.Add(acMappingCell_SP58)
        Me.spd02.SettingCells.Add(acMappingCell_SP59)
        Me.spd02.SettingCells.Add(acMappingCell_SP60)
        Me.spd02.SettingCells.Add(acMappingCell_SP61)
        Me.spd02.SettingCells.Add(acMappingCell_SP62)
        Me.spd02.SettingCells.Add(acMappingCell_SP63)
        Me.spd02.SettingCells.Add(acMappingCell_SP64)
        Me.spd02.SettingCells.Add(acMappingCell_SP65)
        Me.spd02.SettingCells.Add(acMappingCell_SP66)
        Me.spd02.SettingCells.Add(acMappingCell_SP67)
        Me.spd02.SettingCells.Add(acMappingCell_SP68)
        Me.spd02.SettingCells.Add(acMappingCell_SP69)
        Me.spd02.SettingCells.Add(acMappingCell_SP70)
        Me.spd02.SettingCells.Add(acMappingCell_SP71)
        Me.spd02.SettingCells.Add(acMappingCell_SP72)
        Me.spd02.SettingCells.Add(acMappingCell_SP73)
        Me.spd02.SettingCells.Add(acMappingCell_SP74)
        Me.spd02.SettingCells.Add(acMappingCell_SP75)
        Me.spd02.SettingCells.Add(acMappingCell_SP76)
        Me.spd02.SettingCells.Add(acMappingCell_SP77)
        Me.spd02.SettingCells.Add(acMappingCell_SP78)
        Me.spd02.SettingCells.Add(acMappingCell_SP79)
        Me.spd02.SettingCells.Add(acMappingCell_SP81)
        Me.spd02.SettingCells.Add(acMappingCell_SP82)
        Me.spd02.SettingCells.Add(acMappingCell_SP83)
        Me.spd02.SettingCells.Add(acMappingCell_SP84)
        Me.spd02.SettingCells.Add(acMappingCell_SP86)
        Me.spd02.SettingCells.Add(acMappingCell_SP87)
        Me.spd02.SettingCells.Add(acMappingCell_SP89)
        Me.spd02.SettingCells.Add(acMappingCell_SP90)
        Me.spd02.SettingCells.Add(acMappingCell_SP91)
        Me.spd02.SettingCells.Add(acMappingCell_SP92)
        Me.spd02.SettingCells.Add(acMappingCell_SP93)
        Me.spd02.SettingCells.Add(acMappingCell_SP94)
        Me.spd02.SettingCells.Add(acMappingCell_SP95)
        Me.spd02.SettingCells.Add(acMappingCell_SP99)
        Me.spd02.SettingCells.Add(acMappingCell_SP100)
        Me.spd02.SettingCells.Add(acMappingCell_SP101)
        Me.spd02.SettingCells.Add(acMappingCell_SP102)
        Me.spd02.SettingCells.Add(acMappingCell_SP103)
        Me.spd02.SettingCells.Add(acMappingCell_SP104)
        Me.spd02.SettingCells.Add(acMappingCell_SP105)
        Me.spd02.SettingCells.Add(acMappingCell_SP106)
        Me.spd02.SettingCells.Add(acMappingCell_SP107)
        Me.spd02.SettingCells.Add(acMappingCell_SP108)
        Me.spd02.Size = New System.Drawing.Size(972, 119)
        Me.spd02.TabIndex = 52
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 2
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(951, 0)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 98)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = True
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        '
        'lbl23
        '
        Me.lbl23.AutoSize = True
        Me.lbl23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl23.ItemHeadline = True
        Me.lbl23.Location = New System.Drawing.Point(161, 67)
        Me.lbl23.Name = "lbl23"
        Me.lbl23.Size = New System.Drawing.Size(23, 15)
        Me.lbl23.TabIndex = 5
        Me.lbl23.Text = "第"
        Me.lbl23.UseMnemonic = False
        '
        'lbl24
        '
        Me.lbl24.AutoSize = True
        Me.lbl24.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl24.ItemHeadline = True
        Me.lbl24.Location = New System.Drawing.Point(247, 67)
        Me.lbl24.Name = "lbl24"
        Me.lbl24.Size = New System.Drawing.Size(39, 15)
        Me.lbl24.TabIndex = 7
        Me.lbl24.Text = "日目"
        Me.lbl24.UseMnemonic = False
        '
        'txt06
        '
        Me.txt06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt06.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.NUMBER
        Me.txt06.Location = New System.Drawing.Point(630, 115)
        Me.txt06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt06.Name = "txt06"
        Me.txt06.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Time
        Me.txt06.Size = New System.Drawing.Size(90, 22)
        Me.txt06.TabIndex = 19
        Me.txt06.TabStop = False
        '
        'txt05
        '
        Me.txt05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt05.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.NUMBER
        Me.txt05.Location = New System.Drawing.Point(392, 115)
        Me.txt05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt05.Name = "txt05"
        Me.txt05.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Time
        Me.txt05.Size = New System.Drawing.Size(90, 22)
        Me.txt05.TabIndex = 17
        '
        'txt04
        '
        Me.txt04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt04.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.NUMBER
        Me.txt04.Location = New System.Drawing.Point(154, 115)
        Me.txt04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt04.Name = "txt04"
        Me.txt04.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Time
        Me.txt04.Size = New System.Drawing.Size(90, 22)
        Me.txt04.TabIndex = 15
        '
        'lbl25
        '
        Me.lbl25.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl25.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl25.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl25.Location = New System.Drawing.Point(868, 115)
        Me.lbl25.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl25.Name = "lbl25"
        Me.lbl25.Size = New System.Drawing.Size(90, 22)
        Me.lbl25.TabIndex = 21
        Me.lbl25.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl25.UseMnemonic = False
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.White
        Me.lbl11.ItemHeadline = True
        Me.lbl11.Location = New System.Drawing.Point(724, 115)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl11.Size = New System.Drawing.Size(140, 22)
        Me.lbl11.TabIndex = 20
        Me.lbl11.Tag = "title"
        Me.lbl11.Text = "試合時間"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl11.UseMnemonic = False
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.White
        Me.lbl10.ItemHeadline = True
        Me.lbl10.Location = New System.Drawing.Point(486, 115)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl10.Size = New System.Drawing.Size(140, 22)
        Me.lbl10.TabIndex = 18
        Me.lbl10.Tag = "title"
        Me.lbl10.Text = "中断時間"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl10.UseMnemonic = False
        '
        'lbl09
        '
        Me.lbl09.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09.ForeColor = System.Drawing.Color.White
        Me.lbl09.ItemHeadline = True
        Me.lbl09.Location = New System.Drawing.Point(248, 115)
        Me.lbl09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl09.Size = New System.Drawing.Size(140, 22)
        Me.lbl09.TabIndex = 16
        Me.lbl09.Tag = "title"
        Me.lbl09.Text = "終了時間"
        Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl09.UseMnemonic = False
        '
        'lbl08
        '
        Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.White
        Me.lbl08.ItemHeadline = True
        Me.lbl08.Location = New System.Drawing.Point(10, 115)
        Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl08.Size = New System.Drawing.Size(140, 22)
        Me.lbl08.TabIndex = 14
        Me.lbl08.Tag = "title"
        Me.lbl08.Text = "開始時間"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl08.UseMnemonic = False
        '
        'cmb02
        '
        Me.cmb02.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb02.FormattingEnabled = True
        Me.cmb02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb02.Location = New System.Drawing.Point(802, 57)
        Me.cmb02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb02.Name = "cmb02"
        Me.cmb02.Size = New System.Drawing.Size(178, 23)
        Me.cmb02.TabIndex = 11
        '
        'cmb01
        '
        Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb01.FormattingEnabled = True
        Me.cmb01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb01.Items.AddRange(New Object() {"1"})
        Me.cmb01.Location = New System.Drawing.Point(478, 57)
        Me.cmb01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(180, 23)
        Me.cmb01.TabIndex = 9
        '
        'txt03
        '
        Me.txt03.AllowSpace = False
        Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt03.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HANKAKUSU
        Me.txt03.Location = New System.Drawing.Point(193, 60)
        Me.txt03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt03.Name = "txt03"
        Me.txt03.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Number_Hankaku
        Me.txt03.Size = New System.Drawing.Size(47, 22)
        Me.txt03.TabIndex = 6
        '
        'lbl06
        '
        Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.White
        Me.lbl06.ItemHeadline = True
        Me.lbl06.Location = New System.Drawing.Point(662, 58)
        Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl06.Size = New System.Drawing.Size(136, 22)
        Me.lbl06.TabIndex = 10
        Me.lbl06.Tag = "title"
        Me.lbl06.Text = "何試合目"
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
        Me.lbl05.Location = New System.Drawing.Point(338, 58)
        Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl05.Size = New System.Drawing.Size(136, 22)
        Me.lbl05.TabIndex = 8
        Me.lbl05.Tag = "title"
        Me.lbl05.Text = "何回戦"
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
        Me.lbl04.Location = New System.Drawing.Point(10, 60)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 4
        Me.lbl04.Tag = "title"
        Me.lbl04.Text = "何日目"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
        '
        'txt02
        '
        Me.txt02.AllowSpace = False
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt02.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HANKAKUSU
        Me.txt02.Location = New System.Drawing.Point(154, 6)
        Me.txt02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt02.Name = "txt02"
        Me.txt02.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.Number_Hankaku
        Me.txt02.Size = New System.Drawing.Size(50, 22)
        Me.txt02.TabIndex = 1
        '
        'dat01
        '
        Me.dat01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.dat01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.dat01.Location = New System.Drawing.Point(154, 33)
        Me.dat01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.dat01.Name = "dat01"
        Me.dat01.Size = New System.Drawing.Size(139, 22)
        Me.dat01.TabIndex = 3
        '
        'cmb10
        '
        Me.cmb10.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb10.FormattingEnabled = True
        Me.cmb10.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.cmb10.Location = New System.Drawing.Point(580, 171)
        Me.cmb10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb10.Name = "cmb10"
        Me.cmb10.Size = New System.Drawing.Size(140, 23)
        Me.cmb10.TabIndex = 35
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(10, 6)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl02.Size = New System.Drawing.Size(140, 22)
        Me.lbl02.TabIndex = 0
        Me.lbl02.Tag = "title"
        Me.lbl02.Text = "試合番号"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'cmb06
        '
        Me.cmb06.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb06.FormattingEnabled = True
        Me.cmb06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb06.Location = New System.Drawing.Point(342, 171)
        Me.cmb06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb06.Name = "cmb06"
        Me.cmb06.Size = New System.Drawing.Size(140, 23)
        Me.cmb06.TabIndex = 33
        '
        'cmb05
        '
        Me.cmb05.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb05.FormattingEnabled = True
        Me.cmb05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb05.Location = New System.Drawing.Point(104, 171)
        Me.cmb05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb05.Name = "cmb05"
        Me.cmb05.Size = New System.Drawing.Size(140, 23)
        Me.cmb05.TabIndex = 31
        '
        'cmb11
        '
        Me.cmb11.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb11.FormattingEnabled = True
        Me.cmb11.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb11.Location = New System.Drawing.Point(818, 171)
        Me.cmb11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb11.Name = "cmb11"
        Me.cmb11.Size = New System.Drawing.Size(140, 23)
        Me.cmb11.TabIndex = 37
        '
        'cmb09
        '
        Me.cmb09.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb09.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb09.FormattingEnabled = True
        Me.cmb09.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb09.Location = New System.Drawing.Point(818, 144)
        Me.cmb09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb09.Name = "cmb09"
        Me.cmb09.Size = New System.Drawing.Size(140, 23)
        Me.cmb09.TabIndex = 29
        '
        'cmb08
        '
        Me.cmb08.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb08.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb08.FormattingEnabled = True
        Me.cmb08.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb08.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
        Me.cmb08.Location = New System.Drawing.Point(580, 144)
        Me.cmb08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb08.Name = "cmb08"
        Me.cmb08.Size = New System.Drawing.Size(140, 23)
        Me.cmb08.TabIndex = 27
        '
        'cmb07
        '
        Me.cmb07.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb07.FormattingEnabled = True
        Me.cmb07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb07.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
        Me.cmb07.Location = New System.Drawing.Point(342, 144)
        Me.cmb07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb07.Name = "cmb07"
        Me.cmb07.Size = New System.Drawing.Size(140, 23)
        Me.cmb07.TabIndex = 25
        '
        'cmb04
        '
        Me.cmb04.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb04.FormattingEnabled = True
        Me.cmb04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb04.Location = New System.Drawing.Point(104, 143)
        Me.cmb04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb04.Name = "cmb04"
        Me.cmb04.Size = New System.Drawing.Size(140, 23)
        Me.cmb04.TabIndex = 23
        '
        'cmb03
        '
        Me.cmb03.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb03.FormattingEnabled = True
        Me.cmb03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb03.Items.AddRange(New Object() {"Ｋ（４８）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"})
        Me.cmb03.Location = New System.Drawing.Point(154, 87)
        Me.cmb03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb03.Name = "cmb03"
        Me.cmb03.Size = New System.Drawing.Size(505, 23)
        Me.cmb03.TabIndex = 13
        '
        'lbl19
        '
        Me.lbl19.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl19.ForeColor = System.Drawing.Color.White
        Me.lbl19.ItemHeadline = True
        Me.lbl19.Location = New System.Drawing.Point(724, 172)
        Me.lbl19.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl19.Name = "lbl19"
        Me.lbl19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl19.Size = New System.Drawing.Size(90, 22)
        Me.lbl19.TabIndex = 36
        Me.lbl19.Tag = "title"
        Me.lbl19.Text = "放送員"
        Me.lbl19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl19.UseMnemonic = False
        '
        'lbl18
        '
        Me.lbl18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl18.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl18.ForeColor = System.Drawing.Color.White
        Me.lbl18.ItemHeadline = True
        Me.lbl18.Location = New System.Drawing.Point(486, 172)
        Me.lbl18.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl18.Name = "lbl18"
        Me.lbl18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl18.Size = New System.Drawing.Size(90, 22)
        Me.lbl18.TabIndex = 34
        Me.lbl18.Tag = "title"
        Me.lbl18.Text = "記録員"
        Me.lbl18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl18.UseMnemonic = False
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.White
        Me.lbl14.ItemHeadline = True
        Me.lbl14.Location = New System.Drawing.Point(248, 172)
        Me.lbl14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl14.Size = New System.Drawing.Size(90, 22)
        Me.lbl14.TabIndex = 32
        Me.lbl14.Tag = "title"
        Me.lbl14.Text = "副審２"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl14.UseMnemonic = False
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.White
        Me.lbl13.ItemHeadline = True
        Me.lbl13.Location = New System.Drawing.Point(10, 172)
        Me.lbl13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl13.Size = New System.Drawing.Size(90, 22)
        Me.lbl13.TabIndex = 30
        Me.lbl13.Tag = "title"
        Me.lbl13.Text = "副審１"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl13.UseMnemonic = False
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.White
        Me.lbl17.ItemHeadline = True
        Me.lbl17.Location = New System.Drawing.Point(724, 145)
        Me.lbl17.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl17.Size = New System.Drawing.Size(90, 22)
        Me.lbl17.TabIndex = 28
        Me.lbl17.Tag = "title"
        Me.lbl17.Text = "三塁塁審"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl17.UseMnemonic = False
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.White
        Me.lbl16.ItemHeadline = True
        Me.lbl16.Location = New System.Drawing.Point(486, 145)
        Me.lbl16.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl16.Size = New System.Drawing.Size(90, 22)
        Me.lbl16.TabIndex = 26
        Me.lbl16.Tag = "title"
        Me.lbl16.Text = "二塁塁審"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl16.UseMnemonic = False
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.White
        Me.lbl15.ItemHeadline = True
        Me.lbl15.Location = New System.Drawing.Point(248, 144)
        Me.lbl15.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl15.Size = New System.Drawing.Size(90, 22)
        Me.lbl15.TabIndex = 24
        Me.lbl15.Tag = "title"
        Me.lbl15.Text = "一塁塁審"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl15.UseMnemonic = False
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.White
        Me.lbl12.ItemHeadline = True
        Me.lbl12.Location = New System.Drawing.Point(10, 143)
        Me.lbl12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl12.Size = New System.Drawing.Size(90, 22)
        Me.lbl12.TabIndex = 22
        Me.lbl12.Tag = "title"
        Me.lbl12.Text = "球審"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl12.UseMnemonic = False
        '
        'lbl07
        '
        Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.White
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(10, 88)
        Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl07.Size = New System.Drawing.Size(140, 22)
        Me.lbl07.TabIndex = 12
        Me.lbl07.Tag = "title"
        Me.lbl07.Text = "球場"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl07.UseMnemonic = False
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(10, 33)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 2
        Me.lbl03.Tag = "title"
        Me.lbl03.Text = "試合日"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'pnl07
        '
        Me.pnl07.Controls.Add(Me.btnBack)
        Me.pnl07.Controls.Add(Me.btnAdd)
        Me.pnl07.Controls.Add(Me.btnDelete)
        Me.pnl07.Controls.Add(Me.btnModify)
        Me.pnl07.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl07.Location = New System.Drawing.Point(515, 0)
        Me.pnl07.Name = "pnl07"
        Me.pnl07.Size = New System.Drawing.Size(402, 46)
        Me.pnl07.TabIndex = 0
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(6, 10)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(150, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "試合番号入力に戻る(F5)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(162, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "登録(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(324, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(243, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 3
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.lblDel)
        Me.pnl06.Controls.Add(Me.btn_SelectDel)
        Me.pnl06.Controls.Add(Me.pnl07)
        Me.pnl06.Controls.Add(Me.pnl08)
        Me.pnl06.Location = New System.Drawing.Point(9, 621)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(994, 46)
        Me.pnl06.TabIndex = 2
        '
        'lblDel
        '
        Me.lblDel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDel.ItemHeadline = True
        Me.lblDel.Location = New System.Drawing.Point(119, 11)
        Me.lblDel.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblDel.Name = "lblDel"
        Me.lblDel.Size = New System.Drawing.Size(389, 22)
        Me.lblDel.TabIndex = 43
        Me.lblDel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblDel.UseMnemonic = False
        '
        'btn_SelectDel
        '
        Me.btn_SelectDel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn_SelectDel.Location = New System.Drawing.Point(26, 10)
        Me.btn_SelectDel.Name = "btn_SelectDel"
        Me.btn_SelectDel.Size = New System.Drawing.Size(90, 23)
        Me.btn_SelectDel.TabIndex = 0
        Me.btn_SelectDel.Text = "選択削除"
        Me.btn_SelectDel.UseVisualStyleBackColor = True
        '
        'pnl08
        '
        Me.pnl08.Controls.Add(Me.btnClose)
        Me.pnl08.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl08.Location = New System.Drawing.Point(917, 0)
        Me.pnl08.Name = "pnl08"
        Me.pnl08.Size = New System.Drawing.Size(77, 46)
        Me.pnl08.TabIndex = 1
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(0, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.pnl05)
        Me.pnl04.Location = New System.Drawing.Point(9, 177)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.pnl04.Size = New System.Drawing.Size(994, 445)
        Me.pnl04.TabIndex = 1
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl04)
        Me.pnl01.Controls.Add(Me.pnl06)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1022, 680)
        Me.pnl01.TabIndex = 0
        '
        'Header
        '
        FxBodyControl1.Target = Me.pnl02
        Me.Header.Controls.Add(FxBodyControl1)
        Me.Header.DefaultFocus = Me.txt01
        Me.Header.VerifyTrigger = Me.txt01
        '
        'Body
        '
        FxBodyControl2.Target = Me.pnl05
        FxBodyControl3.Target = Me.pnl07
        Me.Body.Controls.Add(FxBodyControl2)
        Me.Body.Controls.Add(FxBodyControl3)
        Me.Body.DefaultFocus = Me.txt02
        Me.Body.Enabled = False
        '
        'SBE006
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Header)
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1022, 728)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE006"
        Me.Text = "Form8"
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.pnl02.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl03.PerformLayout()
        Me.pnl05.ResumeLayout(False)
        Me.pnl05.PerformLayout()
        Me.pnl07.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.pnl08.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
