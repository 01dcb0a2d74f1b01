Partial Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim RowElement11 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement12 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim CellSettingElement8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim ColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim RowElement13 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement14 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim CellSettingElement20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim CellSettingElement33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        '
        'btn09
        '
        Me.btn09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn09.Location = New System.Drawing.Point(483, 231)
        Me.btn09.Name = "btn09"
        Me.btn09.Size = New System.Drawing.Size(65, 23)
        Me.btn09.TabIndex = 13
        Me.btn09.Text = "行追加"
        Me.btn09.UseVisualStyleBackColor = True
        '
        'btn08
        '
        Me.btn08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn08.Location = New System.Drawing.Point(164, 231)
        Me.btn08.Name = "btn08"
        Me.btn08.Size = New System.Drawing.Size(65, 23)
        Me.btn08.TabIndex = 9
        Me.btn08.Text = "行追加"
        Me.btn08.UseVisualStyleBackColor = True
        '
        'btn07
        '
        Me.btn07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn07.Location = New System.Drawing.Point(468, 3)
        Me.btn07.Name = "btn07"
        Me.btn07.Size = New System.Drawing.Size(65, 23)
        Me.btn07.TabIndex = 5
        Me.btn07.Text = "行追加"
        Me.btn07.UseVisualStyleBackColor = True
        '
        'btn06
        '
        Me.btn06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn06.Location = New System.Drawing.Point(190, 3)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(65, 23)
        Me.btn06.TabIndex = 1
        Me.btn06.Text = "行追加"
        Me.btn06.UseVisualStyleBackColor = True
        '
        'spd07
        '
        Me.spd07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd07.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Enter
        Me.spd07.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.EnterShift
        ColumnElement8.Lock = True
        ColumnElement8.Width = 25
        ColumnElement9.Lock = True
        ColumnElement9.Width = 66
        ColumnElement10.Lock = True
        ColumnElement10.Width = 160
        ColumnElement11.Lock = True
        ColumnElement11.Width = 33
        ColumnElement12.Lock = True
        ColumnElement12.Width = 0
        ColumnElement13.Lock = True
        ColumnElement13.Width = 33
        Me.spd07.Columns.Add(ColumnElement8)
        Me.spd07.Columns.Add(ColumnElement9)
        Me.spd07.Columns.Add(ColumnElement10)
        Me.spd07.Columns.Add(ColumnElement11)
        Me.spd07.Columns.Add(ColumnElement12)
        Me.spd07.Columns.Add(ColumnElement13)
        Me.spd07.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd07.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd07.HorizontalScroll.AutoRedraw = True
        Me.spd07.HorizontalScroll.Enabled = False
        Me.spd07.HorizontalScroll.LargeChange = 258
        Me.spd07.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd07.HorizontalScroll.Maximum = 280
        Me.spd07.HorizontalScroll.Name = "hScrollBar"
        Me.spd07.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd07.HorizontalScroll.TabIndex = 16
        Me.spd07.HorizontalScroll.Visible = False
        Me.spd07.Location = New System.Drawing.Point(3, 27)
        Me.spd07.Margin = New System.Windows.Forms.Padding(4, 3, 1, 3)
        Me.spd07.Name = "spd07"
        Me.spd07.NumberingMapItem = "No"
        Me.spd07.RecordCount = 1
        RowElement11.Height = 23
        RowElement11.Lock = True
        RowElement12.Height = 23
        RowElement12.Lock = True
        Me.spd07.Rows.Add(RowElement11)
        Me.spd07.Rows.Add(RowElement12)
        CellSettingElement8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement8.Column = 0
        CellSettingElement8.ForeColor = System.Drawing.Color.White
        CellSettingElement8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement8.Row = 0
        CellSettingElement8.Text = "No"
        CellSettingElement8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement9.Column = 1
        CellSettingElement9.ForeColor = System.Drawing.Color.White
        CellSettingElement9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement9.Row = 0
        CellSettingElement9.Text = "勝/敗投手"
        CellSettingElement9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement10.Column = 2
        CellSettingElement10.ForeColor = System.Drawing.Color.White
        CellSettingElement10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement10.Row = 0
        CellSettingElement10.Text = "選手名称"
        CellSettingElement10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement11.Column = 3
        CellSettingElement11.ForeColor = System.Drawing.Color.White
        CellSettingElement11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement11.Row = 0
        CellSettingElement11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement12.Column = 4
        CellSettingElement12.ForeColor = System.Drawing.Color.White
        CellSettingElement12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement12.Row = 0
        CellSettingElement12.Text = "背番号"
        CellSettingElement12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement13.Column = 5
        CellSettingElement13.ForeColor = System.Drawing.Color.White
        CellSettingElement13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement13.Row = 0
        CellSettingElement13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement14.Column = 0
        CellSettingElement14.ForeColor = System.Drawing.Color.White
        CellSettingElement14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement14.MappingName = "No"
        CellSettingElement14.Row = 1
        CellSettingElement14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement15.Column = 1
        CellSettingElement15.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.ComboBox
        CellSettingElement15.DisplayMember = "ITEM"
        CellSettingElement15.Edit = True
        CellSettingElement15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement15.MappingName = "SHOHAI"
        CellSettingElement15.Row = 1
        CellSettingElement15.ValueMember = "VALUE"
        CellSettingElement15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement16.Column = 2
        CellSettingElement16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement16.MappingName = "PLAYER_NM"
        CellSettingElement16.Row = 1
        CellSettingElement16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement17.Column = 3
        CellSettingElement17.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        CellSettingElement17.Edit = True
        CellSettingElement17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement17.Row = 1
        CellSettingElement17.Text = "検索"
        CellSettingElement17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement18.Column = 4
        CellSettingElement18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement18.MappingName = "BACK_NO"
        CellSettingElement18.Row = 1
        CellSettingElement18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement19.Column = 5
        CellSettingElement19.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        CellSettingElement19.Edit = True
        CellSettingElement19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement19.Row = 1
        CellSettingElement19.Text = "削除"
        CellSettingElement19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd07.SettingCells.Add(CellSettingElement8)
        Me.spd07.SettingCells.Add(CellSettingElement9)
        Me.spd07.SettingCells.Add(CellSettingElement10)
        Me.spd07.SettingCells.Add(CellSettingElement11)
        Me.spd07.SettingCells.Add(CellSettingElement12)
        Me.spd07.SettingCells.Add(CellSettingElement13)
        Me.spd07.SettingCells.Add(CellSettingElement14)
        Me.spd07.SettingCells.Add(CellSettingElement15)
        Me.spd07.SettingCells.Add(CellSettingElement16)
        Me.spd07.SettingCells.Add(CellSettingElement17)
        Me.spd07.SettingCells.Add(CellSettingElement18)
        Me.spd07.SettingCells.Add(CellSettingElement19)
        Me.spd07.Size = New System.Drawing.Size(340, 202)
        Me.spd07.TabIndex = 3
        Me.spd07.TitleColumnCount = 1
        Me.spd07.TitleRowCount = 1
        Me.spd07.TitleRowSelectKeepOut = True
        Me.spd07.VerticalScroll.AutoRedraw = True
        Me.spd07.VerticalScroll.Enabled = False
        Me.spd07.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd07.VerticalScroll.Name = "vScrollBar"
        Me.spd07.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd07.VerticalScroll.TabIndex = 17
        Me.spd07.VerticalScroll.Visible = False
        Me.spd07.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd07.ZebraStripeMode = True
        '
        'btn20
        '
        Me.btn20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn20.Location = New System.Drawing.Point(871, 231)
        Me.btn20.Name = "btn20"
        Me.btn20.Size = New System.Drawing.Size(65, 23)
        Me.btn20.TabIndex = 18
        Me.btn20.Text = "選択"
        Me.btn20.UseVisualStyleBackColor = True
        '
        'btn19
        '
        Me.btn19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn19.Location = New System.Drawing.Point(552, 231)
        Me.btn19.Name = "btn19"
        Me.btn19.Size = New System.Drawing.Size(65, 23)
        Me.btn19.TabIndex = 14
        Me.btn19.Text = "選択"
        Me.btn19.UseVisualStyleBackColor = True
        '
        'btn18
        '
        Me.btn18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn18.Location = New System.Drawing.Point(233, 231)
        Me.btn18.Name = "btn18"
        Me.btn18.Size = New System.Drawing.Size(65, 23)
        Me.btn18.TabIndex = 10
        Me.btn18.Text = "選択"
        Me.btn18.UseVisualStyleBackColor = True
        '
        'btn17
        '
        Me.btn17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn17.Location = New System.Drawing.Point(537, 3)
        Me.btn17.Name = "btn17"
        Me.btn17.Size = New System.Drawing.Size(65, 23)
        Me.btn17.TabIndex = 6
        Me.btn17.Text = "選択"
        Me.btn17.UseVisualStyleBackColor = True
        '
        'btn16
        '
        Me.btn16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn16.Location = New System.Drawing.Point(259, 3)
        Me.btn16.Name = "btn16"
        Me.btn16.Size = New System.Drawing.Size(65, 23)
        Me.btn16.TabIndex = 2
        Me.btn16.Text = "選択"
        Me.btn16.UseVisualStyleBackColor = True
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.White
        Me.lbl10.ItemHeadline = True
        Me.lbl10.Location = New System.Drawing.Point(3, 5)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl10.Size = New System.Drawing.Size(100, 22)
        Me.lbl10.TabIndex = 0
        Me.lbl10.Tag = "title"
        Me.lbl10.Text = "投手"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl10.UseMnemonic = False
        '
        'spd11
        '
        Me.spd11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd11.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Enter
        Me.spd11.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.EnterShift
        ColumnElement14.Lock = True
        ColumnElement14.Width = 25
        ColumnElement15.Lock = True
        ColumnElement15.Width = 201
        ColumnElement16.Lock = True
        ColumnElement16.Width = 33
        ColumnElement17.Lock = True
        ColumnElement17.Width = 0
        ColumnElement18.Lock = True
        ColumnElement18.Width = 0
        ColumnElement19.Lock = True
        ColumnElement19.Width = 0
        ColumnElement20.Lock = True
        ColumnElement20.Width = 33
        Me.spd11.Columns.Add(ColumnElement14)
        Me.spd11.Columns.Add(ColumnElement15)
        Me.spd11.Columns.Add(ColumnElement16)
        Me.spd11.Columns.Add(ColumnElement17)
        Me.spd11.Columns.Add(ColumnElement18)
        Me.spd11.Columns.Add(ColumnElement19)
        Me.spd11.Columns.Add(ColumnElement20)
        Me.spd11.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd11.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd11.HorizontalScroll.AutoRedraw = True
        Me.spd11.HorizontalScroll.Enabled = False
        Me.spd11.HorizontalScroll.LargeChange = 244
        Me.spd11.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd11.HorizontalScroll.Maximum = 265
        Me.spd11.HorizontalScroll.Name = "hScrollBar"
        Me.spd11.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd11.HorizontalScroll.TabIndex = 16
        Me.spd11.HorizontalScroll.Visible = False
        Me.spd11.Location = New System.Drawing.Point(641, 255)
        Me.spd11.Margin = New System.Windows.Forms.Padding(4, 3, 1, 3)
        Me.spd11.Name = "spd11"
        Me.spd11.NumberingMapItem = "No"
        Me.spd11.RecordCount = 1
        RowElement13.Height = 23
        RowElement13.Lock = True
        RowElement14.Height = 23
        RowElement14.Lock = True
        Me.spd11.Rows.Add(RowElement13)
        Me.spd11.Rows.Add(RowElement14)
        CellSettingElement20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement20.Column = 0
        CellSettingElement20.ForeColor = System.Drawing.Color.White
        CellSettingElement20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement20.Row = 0
        CellSettingElement20.Text = "No"
        CellSettingElement20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement21.Column = 1
        CellSettingElement21.ForeColor = System.Drawing.Color.White
        CellSettingElement21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement21.Row = 0
        CellSettingElement21.Text = "選手名称"
        CellSettingElement21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement22.Column = 2
        CellSettingElement22.ForeColor = System.Drawing.Color.White
        CellSettingElement22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement22.Row = 0
        CellSettingElement22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement23.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement23.Column = 3
        CellSettingElement23.ForeColor = System.Drawing.Color.White
        CellSettingElement23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement23.Row = 0
        CellSettingElement23.Text = "背番号"
        CellSettingElement23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement24.Column = 4
        CellSettingElement24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement24.Row = 0
        CellSettingElement24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement25.Column = 5
        CellSettingElement25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement25.Row = 0
        CellSettingElement25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement26.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement26.Column = 6
        CellSettingElement26.ForeColor = System.Drawing.Color.White
        CellSettingElement26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement26.Row = 0
        CellSettingElement26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement27.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellSettingElement27.Column = 0
        CellSettingElement27.ForeColor = System.Drawing.Color.White
        CellSettingElement27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement27.MappingName = "No"
        CellSettingElement27.Row = 1
        CellSettingElement27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement28.Column = 1
        CellSettingElement28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement28.MappingName = "PLAYER_NM_DSP"
        CellSettingElement28.Row = 1
        CellSettingElement28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement29.Column = 2
        CellSettingElement29.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        CellSettingElement29.Edit = True
        CellSettingElement29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement29.Row = 1
        CellSettingElement29.Text = "検索"
        CellSettingElement29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement30.Column = 3
        CellSettingElement30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement30.MappingName = "BACK_NO"
        CellSettingElement30.Row = 1
        CellSettingElement30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement31.Column = 4
        CellSettingElement31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement31.MappingName = "KAISU"
        CellSettingElement31.Row = 1
        CellSettingElement31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement32.Column = 5
        CellSettingElement32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement32.MappingName = "PLAYER_NM"
        CellSettingElement32.Row = 1
        CellSettingElement32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellSettingElement33.Column = 6
        CellSettingElement33.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        CellSettingElement33.Edit = True
        CellSettingElement33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellSettingElement33.Row = 1
        CellSettingElement33.Text = "削除"
        CellSettingElement33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd11.SettingCells.Add(CellSettingElement20)
        Me.spd11.SettingCells.Add(CellSettingElement21)
        Me.spd11.SettingCells.Add(CellSettingElement22)
        Me.spd11.SettingCells.Add(CellSettingElement23)
        Me.spd11.SettingCells.Add(CellSettingElement24)
        Me.spd11.SettingCells.Add(CellSettingElement25)
        Me.spd11.SettingCells.Add(CellSettingElement26)
        Me.spd11.SettingCells.Add(CellSettingElement27)
        Me.spd11.SettingCells.Add(CellSettingElement28)
        Me.spd11.SettingCells.Add(CellSettingElement29)
        Me.spd11.SettingCells.Add(CellSettingElement30)
        Me.spd11.SettingCells.Add(CellSettingElement31)
        Me.spd11.SettingCells.Add(CellSettingElement32)
        Me.spd11.SettingCells.Add(CellSettingElement33)
        Me.spd11.Size = New System.Drawing.Size(314, 202)
        Me.spd11.TabIndex = 19
        Me.spd11.TitleColumnCount = 1
        Me.spd11.TitleRowCount = 1
        Me.spd11.TitleRowSelectKeepOut = True
        Me.spd11.VerticalScroll.AutoRedraw = True
        Me.spd11.VerticalScroll.Enabled = False
        Me.spd11.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd11.VerticalScroll.Name = "vScrollBar"
        Me.spd11.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd11.VerticalScroll.TabIndex = 17
        Me.spd11.VerticalScroll.Visible = False
        Me.spd11.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd11.ZebraStripeMode = True
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.White
        Me.lbl11.ItemHeadline = True
        Me.lbl11.Location = New System.Drawing.Point(348, 5)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl11.Size = New System.Drawing.Size(100, 22)
        Me.lbl11.TabIndex = 4
        Me.lbl11.Tag = "title"
        Me.lbl11.Text = "捕手"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl11.UseMnemonic = False
        '
        'spd10
        '
        Me.spd10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd10.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Enter
        Me.spd10.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.EnterShift
        ColumnElement1.Lock = True
        ColumnElement1.Width = 25
        ColumnElement2.Lock = True
        ColumnElement2.Width = 201
        ColumnElement3.Lock = True
        ColumnElement3.Width = 33
        ColumnElement4.Lock = True
        ColumnElement4.Width = 0
        ColumnElement5.Lock = True
        ColumnElement5.Width = 0
        ColumnElement6.Lock = True
        ColumnElement6.Width = 0
        ColumnElement7.Lock = True
        ColumnElement7.Width = 33
        Me.spd10.Columns.Add(ColumnElement1)
        Me.spd10.Columns.Add(ColumnElement2)
        Me.spd10.Columns.Add(ColumnElement3)
        Me.spd10.Columns.Add(ColumnElement4)
        Me.spd10.Columns.Add(ColumnElement5)
        Me.spd10.Columns.Add(ColumnElement6)
        Me.spd10.Columns.Add(ColumnElement7)
        Me.spd10.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd10.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd10.HorizontalScroll.AutoRedraw = True
        Me.spd10.HorizontalScroll.Enabled = False
        Me.spd10.HorizontalScroll.LargeChange = 244
        Me.spd10.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd10.HorizontalScroll.Maximum = 265
        Me.spd10.HorizontalScroll.Name = "hScrollBar"
        Me.spd10.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd10.HorizontalScroll.TabIndex = 16
        Me.spd10.HorizontalScroll.Visible = False
        Me.spd10.Location = New System.Drawing.Point(322, 255)
        Me.spd10.Margin = New System.Windows.Forms.Padding(4, 3, 1, 3)
        Me.spd10.Name = "spd10"
        Me.spd10.NumberingMapItem = "No"
        Me.spd10.RecordCount = 1
        RowElement1.Height = 23
        RowElement1.Lock = True
        RowElement2.Height = 23
        RowElement2.Lock = True
        Me.spd10.Rows.Add(RowElement1)
        Me.spd10.Rows.Add(RowElement2)
    End Sub

End Class
