Partial Class SBE006B
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()

        Dim column11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim row31 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim row32 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim row33 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim mappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingCell57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim bodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Dim bodyControl2 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Dim bodyControl3 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        column11.Lock = True
        column11.Width = 210
        column12.Lock = True
        column12.Width = 50
        column13.Lock = True
        column13.Width = 50
        column14.Lock = True
        column14.Width = 58
        column15.Lock = True
        column15.Width = 58
        column16.Lock = True
        column16.Width = 58
        column17.Lock = True
        column17.Width = 58
        column18.Lock = True
        column18.Width = 58
        column19.Lock = True
        column19.Width = 58
        column20.Lock = True
        column20.Width = 58
        column21.Lock = True
        column21.Width = 58
        column22.Lock = True
        column22.Width = 58
        column23.Lock = True
        column23.Width = 58
        column24.Lock = True
        column24.Width = 58
        Me.spd02.Columns.Add(column11)
        Me.spd02.Columns.Add(column12)
        Me.spd02.Columns.Add(column13)
        Me.spd02.Columns.Add(column14)
        Me.spd02.Columns.Add(column15)
        Me.spd02.Columns.Add(column16)
        Me.spd02.Columns.Add(column17)
        Me.spd02.Columns.Add(column18)
        Me.spd02.Columns.Add(column19)
        Me.spd02.Columns.Add(column20)
        Me.spd02.Columns.Add(column21)
        Me.spd02.Columns.Add(column22)
        Me.spd02.Columns.Add(column23)
        Me.spd02.Columns.Add(column24)
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.LargeChange = 735
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(0, 55)
        Me.spd02.HorizontalScroll.Maximum = 738
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(1023, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = True
        Me.spd02.Location = New System.Drawing.Point(10, 82)
        Me.spd02.Margin = New System.Windows.Forms.Padding(4)
        Me.spd02.Name = "spd02"
        Me.spd02.ReadOnly = True
        Me.spd02.RecordCount = 1
        row31.Height = 17
        row31.Lock = True
        row32.Lock = True
        row33.Lock = True
        Me.spd02.Rows.Add(row31)
        Me.spd02.Rows.Add(row32)
        Me.spd02.Rows.Add(row33)
        mappingCell16.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell16.Column = 0
        mappingCell16.ForeColor = System.Drawing.Color.White
        mappingCell16.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell16.Row = 0
        mappingCell16.RowSpan = 1
        mappingCell16.Text = "投手"
        mappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell17.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell17.Column = 1
        mappingCell17.ColumnSpan = 1
        mappingCell17.ForeColor = System.Drawing.Color.White
        mappingCell17.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell17.Row = 0
        mappingCell17.Text = "投球回数"
        mappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell18.Column = 2
        mappingCell18.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell18.Row = 0
        mappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell19.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell19.Column = 3
        mappingCell19.ForeColor = System.Drawing.Color.White
        mappingCell19.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell19.Row = 0
        mappingCell19.RowSpan = 1
        mappingCell19.Text = "打者数"
        mappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell20.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell20.Column = 4
        mappingCell20.ForeColor = System.Drawing.Color.White
        mappingCell20.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell20.Row = 0
        mappingCell20.RowSpan = 1
        mappingCell20.Text = "打数"
        mappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell21.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell21.Column = 5
        mappingCell21.ForeColor = System.Drawing.Color.White
        mappingCell21.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell21.Row = 0
        mappingCell21.RowSpan = 1
        mappingCell21.Text = "被安打"
        mappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell22.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell22.Column = 6
        mappingCell22.ForeColor = System.Drawing.Color.White
        mappingCell22.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell22.Row = 0
        mappingCell22.RowSpan = 1
        mappingCell22.Text = "失点"
        mappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell23.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell23.Column = 7
        mappingCell23.ColumnSpan = 1
        mappingCell23.ForeColor = System.Drawing.Color.White
        mappingCell23.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell23.Row = 0
        mappingCell23.Text = "被犠牲打"
        mappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell24.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell24.Column = 8
        mappingCell24.ForeColor = System.Drawing.Color.White
        mappingCell24.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell24.Row = 0
        mappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell25.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell25.Column = 9
        mappingCell25.ForeColor = System.Drawing.Color.White
        mappingCell25.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell25.Row = 0
        mappingCell25.RowSpan = 1
        mappingCell25.Text = "与四球"
        mappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell26.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell26.Column = 10
        mappingCell26.ForeColor = System.Drawing.Color.White
        mappingCell26.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell26.Row = 0
        mappingCell26.RowSpan = 1
        mappingCell26.Text = "与死球"
        mappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell27.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell27.Column = 11
        mappingCell27.ForeColor = System.Drawing.Color.White
        mappingCell27.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell27.Row = 0
        mappingCell27.RowSpan = 1
        mappingCell27.Text = "奪三振"
        mappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell28.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell28.Column = 12
        mappingCell28.ForeColor = System.Drawing.Color.White
        mappingCell28.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell28.Row = 0
        mappingCell28.RowSpan = 1
        mappingCell28.Text = "被本塁打"
        mappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell29.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell29.Column = 13
        mappingCell29.ForeColor = System.Drawing.Color.White
        mappingCell29.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell29.Row = 0
        mappingCell29.RowSpan = 1
        mappingCell29.Text = "打撃妨害"
        mappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell30.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell30.Column = 0
        mappingCell30.ForeColor = System.Drawing.Color.White
        mappingCell30.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell30.Row = 1
        mappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell31.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell31.Column = 1
        mappingCell31.ForeColor = System.Drawing.Color.White
        mappingCell31.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell31.Row = 1
        mappingCell31.Text = "回"
        mappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell32.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell32.Column = 2
        mappingCell32.ForeColor = System.Drawing.Color.White
        mappingCell32.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell32.Row = 1
        mappingCell32.Text = "n/3"
        mappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell33.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell33.Column = 3
        mappingCell33.ForeColor = System.Drawing.Color.White
        mappingCell33.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell33.Row = 1
        mappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell34.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell34.Column = 4
        mappingCell34.ForeColor = System.Drawing.Color.White
        mappingCell34.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell34.Row = 1
        mappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell35.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell35.Column = 5
        mappingCell35.ForeColor = System.Drawing.Color.White
        mappingCell35.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell35.Row = 1
        mappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell36.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell36.Column = 6
        mappingCell36.ForeColor = System.Drawing.Color.White
        mappingCell36.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell36.Row = 1
        mappingCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell37.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell37.Column = 7
        mappingCell37.ForeColor = System.Drawing.Color.White
        mappingCell37.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell37.Row = 1
        mappingCell37.Text = "バント"
        mappingCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell38.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell38.Column = 8
        mappingCell38.ForeColor = System.Drawing.Color.White
        mappingCell38.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell38.Row = 1
        mappingCell38.Text = "フライ"
        mappingCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell39.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell39.Column = 9
        mappingCell39.ForeColor = System.Drawing.Color.White
        mappingCell39.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell39.Row = 1
        mappingCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell40.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell40.Column = 10
        mappingCell40.ForeColor = System.Drawing.Color.White
        mappingCell40.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell40.Row = 1
        mappingCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell41.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell41.Column = 11
        mappingCell41.ForeColor = System.Drawing.Color.White
        mappingCell41.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell41.Row = 1
        mappingCell41.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell42.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell42.Column = 12
        mappingCell42.ForeColor = System.Drawing.Color.White
        mappingCell42.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell42.Row = 1
        mappingCell42.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell43.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        mappingCell43.Column = 13
        mappingCell43.ForeColor = System.Drawing.Color.White
        mappingCell43.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell43.Row = 1
        mappingCell43.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell44.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell44.Column = 0
        mappingCell44.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell44.Row = 2
        mappingCell44.TabStop = False
        mappingCell44.Text = "先攻チーム"
        mappingCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell45.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell45.Column = 1
        mappingCell45.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell45.MappingName = "COL1"
        mappingCell45.Row = 2
        mappingCell45.TabStop = False
        mappingCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell46.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell46.Column = 2
        mappingCell46.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell46.MappingName = "COL2"
        mappingCell46.Row = 2
        mappingCell46.TabStop = False
        mappingCell46.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell47.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell47.Column = 3
        mappingCell47.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell47.MappingName = "COL3"
        mappingCell47.Row = 2
        mappingCell47.TabStop = False
        mappingCell47.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell48.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell48.Column = 4
        mappingCell48.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell48.MappingName = "COL4"
        mappingCell48.Row = 2
        mappingCell48.TabStop = False
        mappingCell48.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell49.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell49.Column = 5
        mappingCell49.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell49.MappingName = "COL5"
        mappingCell49.Row = 2
        mappingCell49.TabStop = False
        mappingCell49.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell50.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell50.Column = 6
        mappingCell50.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell50.MappingName = "COL6"
        mappingCell50.Row = 2
        mappingCell50.TabStop = False
        mappingCell50.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell51.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell51.Column = 7
        mappingCell51.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell51.MappingName = "COL7"
        mappingCell51.Row = 2
        mappingCell51.TabStop = False
        mappingCell51.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell52.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell52.Column = 8
        mappingCell52.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell52.MappingName = "COL8"
        mappingCell52.Row = 2
        mappingCell52.TabStop = False
        mappingCell52.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell53.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell53.Column = 9
        mappingCell53.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell53.MappingName = "COL9"
        mappingCell53.Row = 2
        mappingCell53.TabStop = False
        mappingCell53.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell54.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell54.Column = 10
        mappingCell54.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell54.MappingName = "COL10"
        mappingCell54.Row = 2
        mappingCell54.TabStop = False
        mappingCell54.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell55.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell55.Column = 11
        mappingCell55.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell55.MappingName = "COL11"
        mappingCell55.Row = 2
        mappingCell55.TabStop = False
        mappingCell55.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell56.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell56.Column = 12
        mappingCell56.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell56.MappingName = "COL12"
        mappingCell56.Row = 2
        mappingCell56.TabStop = False
        mappingCell56.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        mappingCell57.BackColor = System.Drawing.Color.FromArgb(255, 255, 192)
        mappingCell57.Column = 13
        mappingCell57.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        mappingCell57.MappingName = "COL13"
        mappingCell57.Row = 2
        mappingCell57.TabStop = False
        mappingCell57.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        Me.spd02.SettingCells.Add(mappingCell16)
        Me.spd02.SettingCells.Add(mappingCell17)
        Me.spd02.SettingCells.Add(mappingCell18)
        Me.spd02.SettingCells.Add(mappingCell19)
        Me.spd02.SettingCells.Add(mappingCell20)
        Me.spd02.SettingCells.Add(mappingCell21)
        Me.spd02.SettingCells.Add(mappingCell22)
        Me.spd02.SettingCells.Add(mappingCell23)
        Me.spd02.SettingCells.Add(mappingCell24)
        Me.spd02.SettingCells.Add(mappingCell25)
        Me.spd02.SettingCells.Add(mappingCell26)
        Me.spd02.SettingCells.Add(mappingCell27)
        Me.spd02.SettingCells.Add(mappingCell28)
        Me.spd02.SettingCells.Add(mappingCell29)
        Me.spd02.SettingCells.Add(mappingCell30)
        Me.spd02.SettingCells.Add(mappingCell31)
        Me.spd02.SettingCells.Add(mappingCell32)
        Me.spd02.SettingCells.Add(mappingCell33)
        Me.spd02.SettingCells.Add(mappingCell34)
        Me.spd02.SettingCells.Add(mappingCell35)
        Me.spd02.SettingCells.Add(mappingCell36)
        Me.spd02.SettingCells.Add(mappingCell37)
        Me.spd02.SettingCells.Add(mappingCell38)
        Me.spd02.SettingCells.Add(mappingCell39)
        Me.spd02.SettingCells.Add(mappingCell40)
        Me.spd02.SettingCells.Add(mappingCell41)
        Me.spd02.SettingCells.Add(mappingCell42)
        Me.spd02.SettingCells.Add(mappingCell43)
        Me.spd02.SettingCells.Add(mappingCell44)
        Me.spd02.SettingCells.Add(mappingCell45)
        Me.spd02.SettingCells.Add(mappingCell46)
        Me.spd02.SettingCells.Add(mappingCell47)
        Me.spd02.SettingCells.Add(mappingCell48)
        Me.spd02.SettingCells.Add(mappingCell49)
        Me.spd02.SettingCells.Add(mappingCell50)
        Me.spd02.SettingCells.Add(mappingCell51)
        Me.spd02.SettingCells.Add(mappingCell52)
        Me.spd02.SettingCells.Add(mappingCell53)
        Me.spd02.SettingCells.Add(mappingCell54)
        Me.spd02.SettingCells.Add(mappingCell55)
        Me.spd02.SettingCells.Add(mappingCell56)
        Me.spd02.SettingCells.Add(mappingCell57)
        Me.spd02.Size = New System.Drawing.Size(1044, 76)
        Me.spd02.TabIndex = 1
        Me.spd02.TabStop = False
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 2
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.LargeChange = 18
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(1023, 0)
        Me.spd02.VerticalScroll.Maximum = 19
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 55)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = True
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(196, 208, 247)
        Me.pnl10.Controls.Add(Me.btnDispKei)
        Me.pnl10.Controls.Add(Me.pnl11)
        Me.pnl10.Controls.Add(Me.btn11)
        Me.pnl10.Controls.Add(Me.btn05)
        Me.pnl10.Location = New System.Drawing.Point(9, 622)
        Me.pnl10.Name = "pnl10"
        Me.pnl10.Size = New System.Drawing.Size(1022, 35)
        Me.pnl10.TabIndex = 0
        Me.btnDispKei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDispKei.Location = New System.Drawing.Point(9, 8)
        Me.btnDispKei.Name = "btnDispKei"
        Me.btnDispKei.Size = New System.Drawing.Size(153, 23)
        Me.btnDispKei.TabIndex = 2
        Me.btnDispKei.Text = "合計欄の表示"
        Me.btnDispKei.UseVisualStyleBackColor = True
        Me.pnl11.Controls.Add(Me.btn13)
        Me.pnl11.Controls.Add(Me.btnDelete)
        Me.pnl11.Controls.Add(Me.btnBack)
        Me.pnl11.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl11.Location = New System.Drawing.Point(777, 0)
        Me.pnl11.Name = "pnl11"
        Me.pnl11.Size = New System.Drawing.Size(245, 35)
        Me.pnl11.TabIndex = 0
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(10, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 0
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        Me.btnDelete.Visible = False
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(125, 10)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(117, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "前画面に戻る(F5)"
        Me.btnBack.UseVisualStyleBackColor = True
        bodyControl1.Target = Me.pnl05
        bodyControl2.Target = Me.btn13
        Me.Header.Controls.Add(bodyControl1)
        Me.Header.Controls.Add(bodyControl2)
        Me.Header.DefaultFocus = Me.cmb01
        Me.Header.VerifyTrigger = Me.cmb01
        bodyControl3.Target = Me.tab01
        Me.Body.Controls.Add(bodyControl3)
        Me.Body.DefaultFocus = Me.btn01
        Me.Body.Enabled = False
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Header)
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1094, 718)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE006B"
        Me.Text = "Form10"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl05.ResumeLayout(False)
        Me.tab01.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.pnl07.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.pnl09.ResumeLayout(False)
        Me.pnl08.ResumeLayout(False)
        Me.pnl01.ResumeLayout(False)
        Me.pnl01.PerformLayout()
        Me.pnl03.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl10.ResumeLayout(False)
        Me.pnl11.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
