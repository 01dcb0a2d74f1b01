<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBR015
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim MappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnExcel = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnALL = New NC.Fx.Windows.Forms.FxButton
        Me.grp03 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtKiteiIninng = New NC.Fx.Windows.Forms.FxTextBox
        Me.chk01 = New NC.Fx.Windows.Forms.FxCheckBox
        Me.grp02 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.grp01 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.FxGroupBox6 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rbt051 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt052 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt043 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt042 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt041 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt031 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt033 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt021 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt023 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt013 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt011 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt012 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt032 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt022 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.FxGroupBox3 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.FxGroupBox4 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.Cmb001 = New NC.Fx.Windows.Forms.FxComboBox
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.grp03.SuspendLayout()
        Me.grp02.SuspendLayout()
        Me.grp01.SuspendLayout()
        Me.FxGroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Location = New System.Drawing.Point(800, 34)
        Me.txtMode.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMode.Size = New System.Drawing.Size(132, 22)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Location = New System.Drawing.Point(800, 65)
        Me.txtPitcherCatcherMaxCount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(132, 22)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Location = New System.Drawing.Point(800, 96)
        Me.txtLongHitMaxCount.Margin = New System.Windows.Forms.Padding(4)
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(132, 22)
        '
        'txtMyteam
        '
        Me.txtMyteam.Location = New System.Drawing.Point(800, 128)
        Me.txtMyteam.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMyteam.Size = New System.Drawing.Size(132, 22)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Location = New System.Drawing.Point(800, 159)
        Me.txtMyteamNM.Margin = New System.Windows.Forms.Padding(4)
        Me.txtMyteamNM.Size = New System.Drawing.Size(132, 22)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Location = New System.Drawing.Point(800, 190)
        Me.txtGameStyle.Margin = New System.Windows.Forms.Padding(4)
        Me.txtGameStyle.Size = New System.Drawing.Size(132, 22)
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
        Me.pnl01.Size = New System.Drawing.Size(1016, 678)
        Me.pnl01.TabIndex = 9
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.pnl05)
        Me.pnl03.Location = New System.Drawing.Point(12, 609)
        Me.pnl03.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(988, 56)
        Me.pnl03.TabIndex = 1
        '
        'pnl05
        '
        Me.pnl05.AutoScroll = True
        Me.pnl05.Controls.Add(Me.btnExcel)
        Me.pnl05.Controls.Add(Me.btnClose)
        Me.pnl05.Controls.Add(Me.btnPrint)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl05.Location = New System.Drawing.Point(4, 0)
        Me.pnl05.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(984, 56)
        Me.pnl05.TabIndex = 0
        '
        'btnExcel
        '
        Me.btnExcel.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnExcel.Location = New System.Drawing.Point(112, 12)
        Me.btnExcel.Margin = New System.Windows.Forms.Padding(4)
        Me.btnExcel.Name = "btnExcel"
        Me.btnExcel.Size = New System.Drawing.Size(100, 29)
        Me.btnExcel.TabIndex = 19
        Me.btnExcel.Text = "Excel出力(F7)"
        Me.btnExcel.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnClose.Location = New System.Drawing.Point(865, 12)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 29)
        Me.btnClose.TabIndex = 18
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnPrint.Location = New System.Drawing.Point(4, 12)
        Me.btnPrint.Margin = New System.Windows.Forms.Padding(4)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(100, 29)
        Me.btnPrint.TabIndex = 17
        Me.btnPrint.Text = "印刷(F1)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.btnALL)
        Me.pnl02.Controls.Add(Me.grp03)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Controls.Add(Me.txtKiteiIninng)
        Me.pnl02.Controls.Add(Me.chk01)
        Me.pnl02.Controls.Add(Me.grp02)
        Me.pnl02.Controls.Add(Me.grp01)
        Me.pnl02.Location = New System.Drawing.Point(12, 11)
        Me.pnl02.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(988, 597)
        Me.pnl02.TabIndex = 0
        '
        'btnALL
        '
        Me.btnALL.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnALL.Location = New System.Drawing.Point(326, 232)
        Me.btnALL.Name = "btnALL"
        Me.btnALL.Size = New System.Drawing.Size(37, 23)
        Me.btnALL.TabIndex = 19
        Me.btnALL.Text = "一括"
        Me.btnALL.UseVisualStyleBackColor = True
        '
        'grp03
        '
        Me.grp03.Controls.Add(Me.spd02)
        Me.grp03.Location = New System.Drawing.Point(325, 252)
        Me.grp03.Margin = New System.Windows.Forms.Padding(4)
        Me.grp03.Name = "grp03"
        Me.grp03.Padding = New System.Windows.Forms.Padding(4)
        Me.grp03.Size = New System.Drawing.Size(655, 336)
        Me.grp03.TabIndex = 18
        Me.grp03.TabStop = False
        '
        'spd02
        '
        ColumnElement1.Lock = True
        ColumnElement1.Width = 30
        ColumnElement5.Lock = True
        ColumnElement5.Width = 60
        ColumnElement6.Lock = True
        ColumnElement6.Width = 90
        ColumnElement7.Lock = True
        ColumnElement7.Width = 220
        ColumnElement8.Lock = True
        ColumnElement8.Width = 220
        ColumnElement9.Lock = True
        ColumnElement9.Visible = False
        ColumnElement10.Lock = True
        ColumnElement10.Visible = False
        ColumnElement11.Lock = True
        ColumnElement11.Visible = False
        Me.spd02.Columns.Add(ColumnElement1)
        Me.spd02.Columns.Add(ColumnElement5)
        Me.spd02.Columns.Add(ColumnElement6)
        Me.spd02.Columns.Add(ColumnElement7)
        Me.spd02.Columns.Add(ColumnElement8)
        Me.spd02.Columns.Add(ColumnElement9)
        Me.spd02.Columns.Add(ColumnElement10)
        Me.spd02.Columns.Add(ColumnElement11)
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.LargeChange = 620
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(4, 131)
        Me.spd02.HorizontalScroll.Maximum = 620
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(152, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = False
        Me.spd02.Location = New System.Drawing.Point(1, 11)
        Me.spd02.Margin = New System.Windows.Forms.Padding(5)
        Me.spd02.Name = "spd02"
        Me.spd02.RecordCount = 1
        RowElement1.Height = 23
        RowElement1.Lock = True
        RowElement2.Height = 23
        RowElement2.Lock = True
        Me.spd02.Rows.Add(RowElement1)
        Me.spd02.Rows.Add(RowElement2)
        Me.spd02.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Row
        MappingCell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell15.Column = 0
        MappingCell15.ForeColor = System.Drawing.Color.White
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.Row = 0
        MappingCell15.Text = "選択"
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell17.Column = 1
        MappingCell17.ForeColor = System.Drawing.Color.White
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell17.Row = 0
        MappingCell17.Text = "試合番号"
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell1.Column = 2
        MappingCell1.ForeColor = System.Drawing.Color.White
        MappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell1.Row = 0
        MappingCell1.Text = "試合日"
        MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell16.Column = 3
        MappingCell16.ForeColor = System.Drawing.Color.White
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell16.Row = 0
        MappingCell16.Text = "先攻"
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell18.Column = 4
        MappingCell18.ForeColor = System.Drawing.Color.White
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell18.Row = 0
        MappingCell18.Text = "後攻"
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell19.Column = 6
        MappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell19.Row = 0
        MappingCell19.Text = "先攻チーム番号"
        MappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell20.Column = 7
        MappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell20.Row = 0
        MappingCell20.Text = "後攻チーム番号"
        MappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell21.Column = 0
        MappingCell21.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        MappingCell21.Edit = True
        MappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell21.MappingName = "CHECK"
        MappingCell21.Row = 1
        MappingCell21.Text = "False"
        MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell22.Column = 1
        MappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell22.MappingName = "GAME_NO"
        MappingCell22.Row = 1
        MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell23.Column = 2
        MappingCell23.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Date
        MappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell23.MappingName = "GAME_DAY"
        MappingCell23.Row = 1
        MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell14.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell14.Column = 3
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell14.MappingName = "TEAM_NM_S"
        MappingCell14.Row = 1
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell2.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell2.Column = 4
        MappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell2.MappingName = "TEAM_NM_E"
        MappingCell2.Row = 1
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell3.Column = 6
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell3.MappingName = "TEAM_CD_S"
        MappingCell3.Row = 1
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell4.Column = 7
        MappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell4.MappingName = "TEAM_CD_E"
        MappingCell4.Row = 1
        MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(MappingCell15)
        Me.spd02.SettingCells.Add(MappingCell17)
        Me.spd02.SettingCells.Add(MappingCell1)
        Me.spd02.SettingCells.Add(MappingCell16)
        Me.spd02.SettingCells.Add(MappingCell18)
        Me.spd02.SettingCells.Add(MappingCell19)
        Me.spd02.SettingCells.Add(MappingCell20)
        Me.spd02.SettingCells.Add(MappingCell21)
        Me.spd02.SettingCells.Add(MappingCell22)
        Me.spd02.SettingCells.Add(MappingCell23)
        Me.spd02.SettingCells.Add(MappingCell14)
        Me.spd02.SettingCells.Add(MappingCell2)
        Me.spd02.SettingCells.Add(MappingCell3)
        Me.spd02.SettingCells.Add(MappingCell4)
        Me.spd02.Size = New System.Drawing.Size(653, 317)
        Me.spd02.TabIndex = 16
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 1
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(636, 0)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 317)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = True
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd02.ZebraStripeMode = True
        '
        'lbl01
        '
        Me.lbl01.ForeColor = System.Drawing.Color.Red
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(331, 280)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(633, 300)
        Me.lbl01.TabIndex = 17
        Me.lbl01.Text = "FxLabel3"
        Me.lbl01.UseMnemonic = False
        '
        'txtKiteiIninng
        '
        Me.txtKiteiIninng.Location = New System.Drawing.Point(334, 226)
        Me.txtKiteiIninng.Name = "txtKiteiIninng"
        Me.txtKiteiIninng.Size = New System.Drawing.Size(100, 22)
        Me.txtKiteiIninng.TabIndex = 15
        Me.txtKiteiIninng.Visible = False
        '
        'chk01
        '
        Me.chk01.AutoSize = True
        Me.chk01.DefaultValue = "FxCheckBox1"
        Me.chk01.Location = New System.Drawing.Point(11, 237)
        Me.chk01.Name = "chk01"
        Me.chk01.Size = New System.Drawing.Size(122, 19)
        Me.chk01.TabIndex = 14
        Me.chk01.Text = "全チーム印刷"
        Me.chk01.UseVisualStyleBackColor = True
        '
        'grp02
        '
        Me.grp02.Controls.Add(Me.spd01)
        Me.grp02.Location = New System.Drawing.Point(4, 252)
        Me.grp02.Margin = New System.Windows.Forms.Padding(4)
        Me.grp02.Name = "grp02"
        Me.grp02.Padding = New System.Windows.Forms.Padding(4)
        Me.grp02.Size = New System.Drawing.Size(313, 336)
        Me.grp02.TabIndex = 1
        Me.grp02.TabStop = False
        '
        'spd01
        '
        ColumnElement13.Lock = True
        ColumnElement13.Width = 30
        ColumnElement2.Lock = True
        ColumnElement2.Width = 250
        ColumnElement3.Lock = True
        ColumnElement3.Visible = False
        ColumnElement4.Lock = True
        ColumnElement4.Visible = False
        Me.spd01.Columns.Add(ColumnElement13)
        Me.spd01.Columns.Add(ColumnElement2)
        Me.spd01.Columns.Add(ColumnElement3)
        Me.spd01.Columns.Add(ColumnElement4)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 236
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(4, 131)
        Me.spd01.HorizontalScroll.Maximum = 250
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(152, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = False
        Me.spd01.Location = New System.Drawing.Point(7, 11)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4)
        Me.spd01.Name = "spd01"
        Me.spd01.RecordCount = 1
        RowElement3.Height = 23
        RowElement3.Lock = True
        RowElement4.Lock = True
        Me.spd01.Rows.Add(RowElement3)
        Me.spd01.Rows.Add(RowElement4)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Row
        MappingCell24.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell24.Column = 0
        MappingCell24.ForeColor = System.Drawing.Color.White
        MappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell24.Row = 0
        MappingCell24.Text = "選択"
        MappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell25.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell25.Column = 1
        MappingCell25.ForeColor = System.Drawing.Color.White
        MappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell25.Row = 0
        MappingCell25.Text = "チーム名"
        MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell26.Column = 2
        MappingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell26.Row = 0
        MappingCell26.Text = "チーム番号"
        MappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell27.Column = 3
        MappingCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell27.Row = 0
        MappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell28.CheckedValue = "1"
        MappingCell28.Column = 0
        MappingCell28.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        MappingCell28.Edit = True
        MappingCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell28.MappingName = "CHECK"
        MappingCell28.Row = 1
        MappingCell28.Text = "False"
        MappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell29.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell29.Column = 1
        MappingCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell29.MappingName = "TeamNM"
        MappingCell29.Row = 1
        MappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell30.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell30.Column = 2
        MappingCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell30.MappingName = "TeamNO"
        MappingCell30.Row = 1
        MappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell31.Column = 3
        MappingCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell31.Row = 3
        MappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(MappingCell24)
        Me.spd01.SettingCells.Add(MappingCell25)
        Me.spd01.SettingCells.Add(MappingCell26)
        Me.spd01.SettingCells.Add(MappingCell27)
        Me.spd01.SettingCells.Add(MappingCell28)
        Me.spd01.SettingCells.Add(MappingCell29)
        Me.spd01.SettingCells.Add(MappingCell30)
        Me.spd01.SettingCells.Add(MappingCell31)
        Me.spd01.Size = New System.Drawing.Size(306, 317)
        Me.spd01.TabIndex = 15
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(289, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 317)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'grp01
        '
        Me.grp01.Controls.Add(Me.FxGroupBox6)
        Me.grp01.Controls.Add(Me.FxLabel1)
        Me.grp01.Controls.Add(Me.FxLabel2)
        Me.grp01.Location = New System.Drawing.Point(4, 4)
        Me.grp01.Margin = New System.Windows.Forms.Padding(4)
        Me.grp01.Name = "grp01"
        Me.grp01.Padding = New System.Windows.Forms.Padding(4)
        Me.grp01.Size = New System.Drawing.Size(976, 216)
        Me.grp01.TabIndex = 0
        Me.grp01.TabStop = False
        '
        'FxGroupBox6
        '
        Me.FxGroupBox6.Controls.Add(Me.rbt051)
        Me.FxGroupBox6.Controls.Add(Me.rbt052)
        Me.FxGroupBox6.Controls.Add(Me.rbt043)
        Me.FxGroupBox6.Controls.Add(Me.rbt042)
        Me.FxGroupBox6.Controls.Add(Me.rbt041)
        Me.FxGroupBox6.Controls.Add(Me.rbt031)
        Me.FxGroupBox6.Controls.Add(Me.rbt033)
        Me.FxGroupBox6.Controls.Add(Me.rbt021)
        Me.FxGroupBox6.Controls.Add(Me.rbt023)
        Me.FxGroupBox6.Controls.Add(Me.rbt013)
        Me.FxGroupBox6.Controls.Add(Me.rbt011)
        Me.FxGroupBox6.Controls.Add(Me.rbt012)
        Me.FxGroupBox6.Controls.Add(Me.rbt032)
        Me.FxGroupBox6.Controls.Add(Me.rbt022)
        Me.FxGroupBox6.Controls.Add(Me.FxGroupBox1)
        Me.FxGroupBox6.Controls.Add(Me.FxGroupBox3)
        Me.FxGroupBox6.Controls.Add(Me.FxGroupBox4)
        Me.FxGroupBox6.Location = New System.Drawing.Point(107, 23)
        Me.FxGroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox6.Name = "FxGroupBox6"
        Me.FxGroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.FxGroupBox6.Size = New System.Drawing.Size(823, 177)
        Me.FxGroupBox6.TabIndex = 11
        Me.FxGroupBox6.TabStop = False
        Me.FxGroupBox6.Value = "FxRadioButton1"
        '
        'rbt051
        '
        Me.rbt051.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rbt051.DefaultValue = "FxRadioButton1"
        Me.rbt051.Location = New System.Drawing.Point(700, 40)
        Me.rbt051.Name = "rbt051"
        Me.rbt051.Size = New System.Drawing.Size(107, 30)
        Me.rbt051.TabIndex = 12
        Me.rbt051.Text = "打撃・守備"
        Me.rbt051.UseVisualStyleBackColor = False
        '
        'rbt052
        '
        Me.rbt052.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbt052.Checked = True
        Me.rbt052.DefaultValue = "FxRadioButton1"
        Me.rbt052.Location = New System.Drawing.Point(700, 130)
        Me.rbt052.Name = "rbt052"
        Me.rbt052.Size = New System.Drawing.Size(107, 30)
        Me.rbt052.TabIndex = 13
        Me.rbt052.TabStop = True
        Me.rbt052.Text = "投手"
        Me.rbt052.UseVisualStyleBackColor = False
        Me.rbt052.Value = "FxRadioButton1"
        '
        'rbt043
        '
        Me.rbt043.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbt043.DefaultValue = "FxRadioButton1"
        Me.rbt043.Location = New System.Drawing.Point(526, 132)
        Me.rbt043.Name = "rbt043"
        Me.rbt043.Size = New System.Drawing.Size(146, 30)
        Me.rbt043.TabIndex = 11
        Me.rbt043.Text = "両方"
        Me.rbt043.UseVisualStyleBackColor = False
        '
        'rbt042
        '
        Me.rbt042.DefaultValue = "FxRadioButton1"
        Me.rbt042.Location = New System.Drawing.Point(526, 90)
        Me.rbt042.Name = "rbt042"
        Me.rbt042.Size = New System.Drawing.Size(105, 19)
        Me.rbt042.TabIndex = 10
        Me.rbt042.Text = "打者・投手"
        Me.rbt042.UseVisualStyleBackColor = True
        '
        'rbt041
        '
        Me.rbt041.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rbt041.DefaultValue = "FxRadioButton1"
        Me.rbt041.Location = New System.Drawing.Point(526, 40)
        Me.rbt041.Name = "rbt041"
        Me.rbt041.Size = New System.Drawing.Size(146, 30)
        Me.rbt041.TabIndex = 9
        Me.rbt041.Text = "両方"
        Me.rbt041.UseVisualStyleBackColor = False
        '
        'rbt031
        '
        Me.rbt031.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rbt031.DefaultValue = "FxRadioButton1"
        Me.rbt031.Location = New System.Drawing.Point(387, 40)
        Me.rbt031.Name = "rbt031"
        Me.rbt031.Size = New System.Drawing.Size(145, 30)
        Me.rbt031.TabIndex = 6
        Me.rbt031.Text = "後攻"
        Me.rbt031.UseVisualStyleBackColor = False
        '
        'rbt033
        '
        Me.rbt033.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbt033.DefaultValue = "FxRadioButton1"
        Me.rbt033.Location = New System.Drawing.Point(387, 132)
        Me.rbt033.Name = "rbt033"
        Me.rbt033.Size = New System.Drawing.Size(145, 30)
        Me.rbt033.TabIndex = 8
        Me.rbt033.Text = "後攻"
        Me.rbt033.UseVisualStyleBackColor = False
        '
        'rbt021
        '
        Me.rbt021.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rbt021.DefaultValue = "FxRadioButton1"
        Me.rbt021.Location = New System.Drawing.Point(223, 42)
        Me.rbt021.Name = "rbt021"
        Me.rbt021.Size = New System.Drawing.Size(168, 30)
        Me.rbt021.TabIndex = 3
        Me.rbt021.Text = "先攻"
        Me.rbt021.UseVisualStyleBackColor = False
        '
        'rbt023
        '
        Me.rbt023.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbt023.DefaultValue = "FxRadioButton1"
        Me.rbt023.Location = New System.Drawing.Point(223, 132)
        Me.rbt023.Name = "rbt023"
        Me.rbt023.Size = New System.Drawing.Size(168, 30)
        Me.rbt023.TabIndex = 5
        Me.rbt023.Text = "先攻"
        Me.rbt023.UseVisualStyleBackColor = False
        '
        'rbt013
        '
        Me.rbt013.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.rbt013.DefaultValue = "FxRadioButton1"
        Me.rbt013.Location = New System.Drawing.Point(10, 130)
        Me.rbt013.Name = "rbt013"
        Me.rbt013.Size = New System.Drawing.Size(167, 30)
        Me.rbt013.TabIndex = 2
        Me.rbt013.Text = "全試合"
        Me.rbt013.UseVisualStyleBackColor = False
        '
        'rbt011
        '
        Me.rbt011.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rbt011.DefaultValue = "FxRadioButton1"
        Me.rbt011.Location = New System.Drawing.Point(10, 43)
        Me.rbt011.Name = "rbt011"
        Me.rbt011.Size = New System.Drawing.Size(167, 30)
        Me.rbt011.TabIndex = 0
        Me.rbt011.Text = "全試合"
        Me.rbt011.UseVisualStyleBackColor = False
        '
        'rbt012
        '
        Me.rbt012.DefaultValue = "FxRadioButton1"
        Me.rbt012.Location = New System.Drawing.Point(10, 94)
        Me.rbt012.Name = "rbt012"
        Me.rbt012.Size = New System.Drawing.Size(127, 19)
        Me.rbt012.TabIndex = 1
        Me.rbt012.Text = "打者・投手"
        Me.rbt012.UseVisualStyleBackColor = True
        '
        'rbt032
        '
        Me.rbt032.DefaultValue = "FxRadioButton1"
        Me.rbt032.Location = New System.Drawing.Point(387, 90)
        Me.rbt032.Name = "rbt032"
        Me.rbt032.Size = New System.Drawing.Size(105, 19)
        Me.rbt032.TabIndex = 7
        Me.rbt032.Text = "打者・投手"
        Me.rbt032.UseVisualStyleBackColor = True
        '
        'rbt022
        '
        Me.rbt022.DefaultValue = "FxRadioButton1"
        Me.rbt022.Location = New System.Drawing.Point(223, 90)
        Me.rbt022.Name = "rbt022"
        Me.rbt022.Size = New System.Drawing.Size(105, 19)
        Me.rbt022.TabIndex = 4
        Me.rbt022.Text = "打者・投手"
        Me.rbt022.UseVisualStyleBackColor = True
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.Location = New System.Drawing.Point(7, 16)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Size = New System.Drawing.Size(176, 154)
        Me.FxGroupBox1.TabIndex = 4
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "１チーム"
        '
        'FxGroupBox3
        '
        Me.FxGroupBox3.Location = New System.Drawing.Point(214, 16)
        Me.FxGroupBox3.Name = "FxGroupBox3"
        Me.FxGroupBox3.Size = New System.Drawing.Size(464, 154)
        Me.FxGroupBox3.TabIndex = 5
        Me.FxGroupBox3.TabStop = False
        Me.FxGroupBox3.Text = "１試合"
        '
        'FxGroupBox4
        '
        Me.FxGroupBox4.Location = New System.Drawing.Point(686, 16)
        Me.FxGroupBox4.Name = "FxGroupBox4"
        Me.FxGroupBox4.Size = New System.Drawing.Size(130, 154)
        Me.FxGroupBox4.TabIndex = 5
        Me.FxGroupBox4.TabStop = False
        Me.FxGroupBox4.Text = "個人成績"
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(8, 151)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(952, 34)
        Me.FxLabel1.TabIndex = 3
        Me.FxLabel1.Text = "投手"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel1.UseMnemonic = False
        '
        'FxLabel2
        '
        Me.FxLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(8, 67)
        Me.FxLabel2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(952, 28)
        Me.FxLabel2.TabIndex = 2
        Me.FxLabel2.Text = "打撃・守備"
        Me.FxLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel2.UseMnemonic = False
        '
        'Cmb001
        '
        Me.Cmb001.DefaultValue = "0"
        Me.Cmb001.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Cmb001.FormattingEnabled = True
        Me.Cmb001.Items.AddRange(New Object() {"JAPANESE", "ENGLISH"})
        Me.Cmb001.Location = New System.Drawing.Point(883, 3)
        Me.Cmb001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb001.Name = "Cmb001"
        Me.Cmb001.Size = New System.Drawing.Size(70, 20)
        Me.Cmb001.TabIndex = 10
        Me.Cmb001.TabStop = False
        '
        'SBR015
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.ClientSize = New System.Drawing.Size(1016, 726)
        Me.Controls.Add(Me.Cmb001)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.Name = "SBR015"
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.Cmb001, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.grp03.ResumeLayout(False)
        Me.grp02.ResumeLayout(False)
        Me.grp01.ResumeLayout(False)
        Me.FxGroupBox6.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents grp02 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents grp01 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rbt032 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt031 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt023 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt022 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt021 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents rbt052 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt051 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt043 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt042 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt041 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt033 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt013 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt012 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt011 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents chk01 As NC.Fx.Windows.Forms.FxCheckBox
    Friend WithEvents FxGroupBox6 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents FxGroupBox1 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents FxGroupBox3 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents FxGroupBox4 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents txtKiteiIninng As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents grp03 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents spd02 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents btnExcel As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnALL As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Cmb001 As NC.Fx.Windows.Forms.FxComboBox
End Class
