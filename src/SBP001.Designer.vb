<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBP001
    Inherits NC.Fx.Windows.Forms.FxForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim spd01_Column0 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim spd01_Column1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim spd01_Column2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim spd01_Column3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim spd01_Column4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim spd01_defaultCom As NC.Fx.Windows.Forms.FxBodyControl
        Dim spd01_ColumnHeader_Row_0_Column_0_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_ColumnHeader_Row_0_Column_1_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_ColumnHeader_Row_0_Column_2_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_ColumnHeader_Row_0_Column_3_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_ColumnHeader_Row_0_Column_4_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_CellMap_Row_1_Column_0_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_CellMap_Row_1_Column_1_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_CellMap_Row_1_Column_2_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_CellMap_Row_1_Column_3_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_CellMap_Row_1_Column_4_Cell As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_Row0 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim spd01_Row1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        spd01_ColumnHeader_Row_0_Column_0_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_ColumnHeader_Row_0_Column_1_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_ColumnHeader_Row_0_Column_2_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_ColumnHeader_Row_0_Column_3_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_ColumnHeader_Row_0_Column_4_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_CellMap_Row_1_Column_0_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_CellMap_Row_1_Column_1_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_CellMap_Row_1_Column_2_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_CellMap_Row_1_Column_3_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_CellMap_Row_1_Column_4_Cell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        spd01_defaultCom = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl05)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 0)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(485, 531)
        Me.pnl01.TabIndex = 3
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 68)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.pnl03.Size = New System.Drawing.Size(463, 405)
        Me.pnl03.TabIndex = 4
        '
        'pnl04
        '
        Me.pnl04.BackColor = System.Drawing.Color.White
        Me.pnl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl04.Controls.Add(Me.spd01)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl04.Location = New System.Drawing.Point(0, 8)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.pnl04.Size = New System.Drawing.Size(463, 397)
        Me.pnl04.TabIndex = 3
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Enter
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Shift_Enter
        spd01_Column0.Lock = True
        spd01_Column0.Width = 30
        spd01_Column1.Lock = True
        spd01_Column1.Width = 60
        spd01_Column2.Lock = True
        spd01_Column2.Width = 220
        spd01_Column3.Lock = True
        spd01_Column3.Width = 45
        spd01_Column4.Lock = True
        spd01_Column4.Width = 84
        Me.spd01.Columns.Add(spd01_Column0)
        Me.spd01.Columns.Add(spd01_Column1)
        Me.spd01.Columns.Add(spd01_Column2)
        Me.spd01.Columns.Add(spd01_Column3)
        Me.spd01.Columns.Add(spd01_Column4)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 389
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 366)
        Me.spd01.HorizontalScroll.Maximum = 389
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(420, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 4)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        spd01_Row0.Height = 23
        spd01_Row0.Lock = True
        spd01_Row1.Height = 23
        spd01_Row1.Lock = True
        Me.spd01.Rows.Add(spd01_Row0)
        Me.spd01.Rows.Add(spd01_Row1)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Aero
        spd01_ColumnHeader_Row_0_Column_0_Cell.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_0_Cell.Column = 0
        spd01_ColumnHeader_Row_0_Column_0_Cell.ForeColor = System.Drawing.Color.White
        spd01_ColumnHeader_Row_0_Column_0_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_0_Cell.Row = 0
        spd01_ColumnHeader_Row_0_Column_0_Cell.Text = "NO"
        spd01_ColumnHeader_Row_0_Column_0_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_1_Cell.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_1_Cell.Column = 1
        spd01_ColumnHeader_Row_0_Column_1_Cell.ForeColor = System.Drawing.Color.White
        spd01_ColumnHeader_Row_0_Column_1_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_1_Cell.Row = 0
        spd01_ColumnHeader_Row_0_Column_1_Cell.Text = "背番号"
        spd01_ColumnHeader_Row_0_Column_1_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_2_Cell.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_2_Cell.Column = 2
        spd01_ColumnHeader_Row_0_Column_2_Cell.ForeColor = System.Drawing.Color.White
        spd01_ColumnHeader_Row_0_Column_2_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_2_Cell.Row = 0
        spd01_ColumnHeader_Row_0_Column_2_Cell.Text = "選手名称"
        spd01_ColumnHeader_Row_0_Column_2_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_3_Cell.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_3_Cell.Column = 3
        spd01_ColumnHeader_Row_0_Column_3_Cell.ForeColor = System.Drawing.Color.White
        spd01_ColumnHeader_Row_0_Column_3_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_3_Cell.Row = 0
        spd01_ColumnHeader_Row_0_Column_3_Cell.Text = "打方"
        spd01_ColumnHeader_Row_0_Column_3_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_4_Cell.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_4_Cell.Column = 4
        spd01_ColumnHeader_Row_0_Column_4_Cell.ForeColor = System.Drawing.Color.White
        spd01_ColumnHeader_Row_0_Column_4_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_ColumnHeader_Row_0_Column_4_Cell.Row = 0
        spd01_ColumnHeader_Row_0_Column_4_Cell.Text = "通算番号"
        spd01_ColumnHeader_Row_0_Column_4_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_CellMap_Row_1_Column_0_Cell.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_CellMap_Row_1_Column_0_Cell.Column = 0
        spd01_CellMap_Row_1_Column_0_Cell.ForeColor = System.Drawing.Color.White
        spd01_CellMap_Row_1_Column_0_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_CellMap_Row_1_Column_0_Cell.MappingName = "NO"
        spd01_CellMap_Row_1_Column_0_Cell.Row = 1
        spd01_CellMap_Row_1_Column_0_Cell.TabStop = False
        spd01_CellMap_Row_1_Column_0_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_CellMap_Row_1_Column_1_Cell.Column = 1
        spd01_CellMap_Row_1_Column_1_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_CellMap_Row_1_Column_1_Cell.MappingName = "背番号"
        spd01_CellMap_Row_1_Column_1_Cell.Row = 1
        spd01_CellMap_Row_1_Column_1_Cell.TabStop = False
        spd01_CellMap_Row_1_Column_1_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_CellMap_Row_1_Column_2_Cell.Column = 2
        spd01_CellMap_Row_1_Column_2_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_CellMap_Row_1_Column_2_Cell.MappingName = "選手名"
        spd01_CellMap_Row_1_Column_2_Cell.Row = 1
        spd01_CellMap_Row_1_Column_2_Cell.TabStop = False
        spd01_CellMap_Row_1_Column_2_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_CellMap_Row_1_Column_3_Cell.Column = 3
        spd01_CellMap_Row_1_Column_3_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_CellMap_Row_1_Column_3_Cell.MappingName = "打方"
        spd01_CellMap_Row_1_Column_3_Cell.Row = 1
        spd01_CellMap_Row_1_Column_3_Cell.TabStop = False
        spd01_CellMap_Row_1_Column_3_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_CellMap_Row_1_Column_4_Cell.Column = 4
        spd01_CellMap_Row_1_Column_4_Cell.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_CellMap_Row_1_Column_4_Cell.MappingName = "通算成績番号"
        spd01_CellMap_Row_1_Column_4_Cell.Row = 1
        spd01_CellMap_Row_1_Column_4_Cell.TabStop = False
        spd01_CellMap_Row_1_Column_4_Cell.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(spd01_ColumnHeader_Row_0_Column_0_Cell)
        Me.spd01.SettingCells.Add(spd01_ColumnHeader_Row_0_Column_1_Cell)
        Me.spd01.SettingCells.Add(spd01_ColumnHeader_Row_0_Column_2_Cell)
        Me.spd01.SettingCells.Add(spd01_ColumnHeader_Row_0_Column_3_Cell)
        Me.spd01.SettingCells.Add(spd01_ColumnHeader_Row_0_Column_4_Cell)
        Me.spd01.SettingCells.Add(spd01_CellMap_Row_1_Column_0_Cell)
        Me.spd01.SettingCells.Add(spd01_CellMap_Row_1_Column_1_Cell)
        Me.spd01.SettingCells.Add(spd01_CellMap_Row_1_Column_2_Cell)
        Me.spd01.SettingCells.Add(spd01_CellMap_Row_1_Column_3_Cell)
        Me.spd01.SettingCells.Add(spd01_CellMap_Row_1_Column_4_Cell)
        Me.spd01.Size = New System.Drawing.Size(439, 385)
        Me.spd01.TabIndex = 37
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(420, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 366)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.pnl06)
        Me.pnl05.Location = New System.Drawing.Point(9, 473)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(463, 45)
        Me.pnl05.TabIndex = 2
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.btn02)
        Me.pnl06.Controls.Add(Me.btn01)
        Me.pnl06.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl06.Location = New System.Drawing.Point(299, 0)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(164, 45)
        Me.pnl06.TabIndex = 1
        '
        'btn02
        '
        Me.btn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn02.Location = New System.Drawing.Point(86, 10)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(75, 23)
        Me.btn02.TabIndex = 2
        Me.btn02.Text = "戻る(F12)"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(5, 10)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(75, 23)
        Me.btn01.TabIndex = 1
        Me.btn01.Text = "設定(F9)"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.lbl04)
        Me.pnl02.Controls.Add(Me.lbl03)
        Me.pnl02.Controls.Add(Me.lbl02)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(463, 59)
        Me.pnl02.TabIndex = 1
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.Location = New System.Drawing.Point(134, 31)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(250, 22)
        Me.lbl04.TabIndex = 4
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl04.UseMnemonic = False
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(10, 31)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(120, 22)
        Me.lbl03.TabIndex = 3
        Me.lbl03.Tag = "title"
        Me.lbl03.Text = "チーム名称"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.Location = New System.Drawing.Point(134, 4)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(39, 22)
        Me.lbl02.TabIndex = 2
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl02.UseMnemonic = False
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(10, 4)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(120, 22)
        Me.lbl01.TabIndex = 1
        Me.lbl01.Tag = "title"
        Me.lbl01.Text = "番号"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'Body
        '
        spd01_defaultCom.Target = Me.pnl01
        Me.Body.Controls.Add(spd01_defaultCom)
        Me.Body.DefaultFocus = Me.spd01
        '
        'SBP001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(485, 531)
        Me.Controls.Add(Me.pnl01)
        Me.DoubleBuffered = True
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "SBP001"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl06 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
End Class
