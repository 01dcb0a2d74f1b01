<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE010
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

    'メモ: 次のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Column1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Column15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim SettingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell11111 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell111 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell111111 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell11111111 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim SettingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Row1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim Row2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.FxPanel1 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnAllon = New NC.Fx.Windows.Forms.FxButton
        Me.btnAlloff = New NC.Fx.Windows.Forms.FxButton
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl07 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel3 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.FxPanel1.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.pnl07.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Location = New System.Drawing.Point(800, 29)
        Me.txtMode.Size = New System.Drawing.Size(116, 20)
        Me.txtMode.TabIndex = 0
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Location = New System.Drawing.Point(800, 56)
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(116, 20)
        Me.txtPitcherCatcherMaxCount.TabIndex = 0
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Location = New System.Drawing.Point(800, 83)
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(116, 20)
        Me.txtLongHitMaxCount.TabIndex = 0
        '
        'txtMyteam
        '
        Me.txtMyteam.Location = New System.Drawing.Point(800, 111)
        Me.txtMyteam.Size = New System.Drawing.Size(116, 20)
        Me.txtMyteam.TabIndex = 0
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Location = New System.Drawing.Point(800, 138)
        Me.txtMyteamNM.Size = New System.Drawing.Size(116, 20)
        Me.txtMyteamNM.TabIndex = 0
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Location = New System.Drawing.Point(800, 165)
        Me.txtGameStyle.Size = New System.Drawing.Size(116, 20)
        Me.txtGameStyle.TabIndex = 0
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl06)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 24)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.pnl01.Size = New System.Drawing.Size(1016, 680)
        Me.pnl01.TabIndex = 3
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.pnl04)
        Me.pnl02.Controls.Add(Me.pnl05)
        Me.pnl02.Controls.Add(Me.pnl03)
        Me.pnl02.Location = New System.Drawing.Point(10, 4)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(992, 623)
        Me.pnl02.TabIndex = 0
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.spd01)
        Me.pnl04.Controls.Add(Me.FxPanel1)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl04.Location = New System.Drawing.Point(0, 29)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Padding = New System.Windows.Forms.Padding(10, 0, 10, 0)
        Me.pnl04.Size = New System.Drawing.Size(988, 516)
        Me.pnl04.TabIndex = 1
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Enter
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Back
        Column1.Lock = True
        Column1.Width = 40
        Column2.Width = 50
        Column3.Width = 280
        Column4.Width = 240
        Column5.Width = 60
        Column6.Width = 165
        Column8.Width = 0
        Column9.Width = 0
        Column10.Width = 0
        Column11.Width = 0
        Column12.Width = 0
        Column13.Width = 0
        Column14.Width = 0
        Column15.Width = 0
        Me.spd01.Columns.Add(Column1)
        Me.spd01.Columns.Add(Column2)
        Me.spd01.Columns.Add(Column3)
        Me.spd01.Columns.Add(Column4)
        Me.spd01.Columns.Add(Column5)
        Me.spd01.Columns.Add(Column6)
        Me.spd01.Columns.Add(Column7)
        Me.spd01.Columns.Add(Column8)
        Me.spd01.Columns.Add(Column9)
        Me.spd01.Columns.Add(Column10)
        Me.spd01.Columns.Add(Column11)
        Me.spd01.Columns.Add(Column12)
        Me.spd01.Columns.Add(Column13)
        Me.spd01.Columns.Add(Column14)
        Me.spd01.Columns.Add(Column15)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 907
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 425)
        Me.spd01.HorizontalScroll.Maximum = 944
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(947, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 70)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        Row1.Height = 23
        Row1.Lock = True
        Row2.Lock = True
        Me.spd01.Rows.Add(Row1)
        Me.spd01.Rows.Add(Row2)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Cell
        SettingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell1.Column = 0
        SettingCell1.ForeColor = System.Drawing.Color.White
        SettingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell1.Row = 0
        SettingCell1.Text = "NO"
        SettingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell16.Column = 1
        SettingCell16.ForeColor = System.Drawing.Color.White
        SettingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell16.Row = 0
        SettingCell16.Text = "削除"
        SettingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell7.Column = 2
        SettingCell7.ForeColor = System.Drawing.Color.White
        SettingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell7.Row = 0
        SettingCell7.Text = "大会名"
        SettingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell20.Column = 3
        SettingCell20.ForeColor = System.Drawing.Color.White
        SettingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell20.Row = 0
        SettingCell20.Text = "チーム名"
        SettingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell11.Column = 4
        SettingCell11.ForeColor = System.Drawing.Color.White
        SettingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell11.Row = 0
        SettingCell11.Text = "背番号"
        SettingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell8.Column = 5
        SettingCell8.ForeColor = System.Drawing.Color.White
        SettingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell8.Row = 0
        SettingCell8.Text = "選手名"
        SettingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell6.Column = 6
        SettingCell6.ForeColor = System.Drawing.Color.White
        SettingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell6.Row = 0
        SettingCell6.Text = "通算成績番号"
        SettingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell9.Column = 7
        SettingCell9.ForeColor = System.Drawing.Color.White
        SettingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell9.Row = 0
        SettingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell12.Column = 8
        SettingCell12.ForeColor = System.Drawing.Color.White
        SettingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell12.Row = 0
        SettingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell13.Column = 9
        SettingCell13.ForeColor = System.Drawing.Color.White
        SettingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell13.Row = 0
        SettingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell14.Column = 10
        SettingCell14.ForeColor = System.Drawing.Color.White
        SettingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell14.Row = 0
        SettingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell15.Column = 11
        SettingCell15.ForeColor = System.Drawing.Color.White
        SettingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell15.Row = 0
        SettingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell11111.Column = 12
        SettingCell11111.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell11111.Row = 0
        SettingCell11111.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell10.Column = 13
        SettingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell10.Row = 0
        SettingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell17.Column = 14
        SettingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell17.Row = 0
        SettingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        SettingCell18.Column = 0
        SettingCell18.ForeColor = System.Drawing.Color.White
        SettingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell18.MappingName = "NO"
        SettingCell18.Row = 1
        SettingCell18.TabStop = False
        SettingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell111.Column = 1
        SettingCell111.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.CheckBox
        SettingCell111.Edit = True
        SettingCell111.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell111.Row = 1
        SettingCell111.TabStop = False
        SettingCell111.Text = "False"
        SettingCell111.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell111111.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        SettingCell111111.Column = 2
        SettingCell111111.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell111111.MappingName = "大会名"
        SettingCell111111.Row = 1
        SettingCell111111.TabStop = False
        SettingCell111111.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell111111.WordWrap = False
        SettingCell11111111.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        SettingCell11111111.Column = 3
        SettingCell11111111.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell11111111.MappingName = "チーム名"
        SettingCell11111111.Row = 1
        SettingCell11111111.TabStop = False
        SettingCell11111111.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell11111111.WordWrap = False
        SettingCell2.Column = 4
        SettingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell2.MappingName = "背番号"
        SettingCell2.Row = 1
        SettingCell2.TabStop = False
        SettingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell3.Column = 5
        SettingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell3.MappingName = "選手名"
        SettingCell3.Row = 1
        SettingCell3.TabStop = False
        SettingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell3.WordWrap = False
        SettingCell4.Alignment = System.Drawing.ContentAlignment.MiddleRight
        SettingCell4.BackColor = System.Drawing.Color.Empty
        SettingCell4.Column = 6
        SettingCell4.Edit = True
        SettingCell4.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        SettingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell4.MappingName = "通算成績番号"
        SettingCell4.MaxLength = 9
        SettingCell4.Row = 1
        SettingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell4.WordWrap = False
        SettingCell5.Column = 7
        SettingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell5.Row = 1
        SettingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell5.WordWrap = False
        SettingCell19.Column = 8
        SettingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell19.Row = 1
        SettingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell19.WordWrap = False
        SettingCell21.Column = 9
        SettingCell21.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        SettingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell21.Row = 1
        SettingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell22.Column = 10
        SettingCell22.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        SettingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell22.Row = 1
        SettingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell22.WordWrap = False
        SettingCell23.Column = 11
        SettingCell23.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        SettingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell23.Row = 1
        SettingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell23.WordWrap = False
        SettingCell24.Column = 12
        SettingCell24.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        SettingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell24.Row = 1
        SettingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell25.Column = 13
        SettingCell25.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        SettingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell25.Row = 1
        SettingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        SettingCell26.Column = 14
        SettingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        SettingCell26.Row = 1
        SettingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(SettingCell1)
        Me.spd01.SettingCells.Add(SettingCell16)
        Me.spd01.SettingCells.Add(SettingCell7)
        Me.spd01.SettingCells.Add(SettingCell20)
        Me.spd01.SettingCells.Add(SettingCell11)
        Me.spd01.SettingCells.Add(SettingCell8)
        Me.spd01.SettingCells.Add(SettingCell6)
        Me.spd01.SettingCells.Add(SettingCell9)
        Me.spd01.SettingCells.Add(SettingCell12)
        Me.spd01.SettingCells.Add(SettingCell13)
        Me.spd01.SettingCells.Add(SettingCell14)
        Me.spd01.SettingCells.Add(SettingCell15)
        Me.spd01.SettingCells.Add(SettingCell11111)
        Me.spd01.SettingCells.Add(SettingCell10)
        Me.spd01.SettingCells.Add(SettingCell17)
        Me.spd01.SettingCells.Add(SettingCell18)
        Me.spd01.SettingCells.Add(SettingCell111)
        Me.spd01.SettingCells.Add(SettingCell111111)
        Me.spd01.SettingCells.Add(SettingCell11111111)
        Me.spd01.SettingCells.Add(SettingCell2)
        Me.spd01.SettingCells.Add(SettingCell3)
        Me.spd01.SettingCells.Add(SettingCell4)
        Me.spd01.SettingCells.Add(SettingCell5)
        Me.spd01.SettingCells.Add(SettingCell19)
        Me.spd01.SettingCells.Add(SettingCell21)
        Me.spd01.SettingCells.Add(SettingCell22)
        Me.spd01.SettingCells.Add(SettingCell23)
        Me.spd01.SettingCells.Add(SettingCell24)
        Me.spd01.SettingCells.Add(SettingCell25)
        Me.spd01.SettingCells.Add(SettingCell26)
        Me.spd01.Size = New System.Drawing.Size(968, 446)
        Me.spd01.TabIndex = 4
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(947, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 425)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'FxPanel1
        '
        Me.FxPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxPanel1.Controls.Add(Me.FxLabel3)
        Me.FxPanel1.Controls.Add(Me.FxLabel1)
        Me.FxPanel1.Controls.Add(Me.btnAllon)
        Me.FxPanel1.Controls.Add(Me.btnAlloff)
        Me.FxPanel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.FxPanel1.Location = New System.Drawing.Point(10, 0)
        Me.FxPanel1.Name = "FxPanel1"
        Me.FxPanel1.Size = New System.Drawing.Size(968, 70)
        Me.FxPanel1.TabIndex = 3
        '
        'FxLabel1
        '
        Me.FxLabel1.AutoSize = True
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FxLabel1.Location = New System.Drawing.Point(52, 50)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(622, 16)
        Me.FxLabel1.TabIndex = 3
        Me.FxLabel1.Text = "↓削除する通算成績のデータはチェックをつけて、更新ﾎﾞﾀﾝを押してください。"
        Me.FxLabel1.UseMnemonic = False
        Me.FxLabel1.Value = "↓削除する通算成績のデータはチェックをつけて、更新ﾎﾞﾀﾝを押してください。"
        '
        'btnAllon
        '
        Me.btnAllon.Location = New System.Drawing.Point(11, 13)
        Me.btnAllon.Name = "btnAllon"
        Me.btnAllon.Size = New System.Drawing.Size(58, 23)
        Me.btnAllon.TabIndex = 1
        Me.btnAllon.Text = "全削除"
        Me.btnAllon.UseVisualStyleBackColor = True
        '
        'btnAlloff
        '
        Me.btnAlloff.Location = New System.Drawing.Point(87, 14)
        Me.btnAlloff.Name = "btnAlloff"
        Me.btnAlloff.Size = New System.Drawing.Size(58, 23)
        Me.btnAlloff.TabIndex = 2
        Me.btnAlloff.Text = "全解除"
        Me.btnAlloff.UseVisualStyleBackColor = True
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btn06)
        Me.pnl05.Controls.Add(Me.btn03)
        Me.pnl05.Controls.Add(Me.btn04)
        Me.pnl05.Controls.Add(Me.btn05)
        Me.pnl05.Controls.Add(Me.btn02)
        Me.pnl05.Controls.Add(Me.btn01)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl05.Location = New System.Drawing.Point(0, 545)
        Me.pnl05.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(988, 74)
        Me.pnl05.TabIndex = 2
        '
        'btn06
        '
        Me.btn06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn06.Location = New System.Drawing.Point(278, 41)
        Me.btn06.Margin = New System.Windows.Forms.Padding(4)
        Me.btn06.Name = "btn06"
        Me.btn06.Size = New System.Drawing.Size(156, 29)
        Me.btn06.TabIndex = 5
        Me.btn06.Text = "通算成績番号の降順▼"
        Me.btn06.UseVisualStyleBackColor = True
        '
        'btn03
        '
        Me.btn03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn03.Location = New System.Drawing.Point(144, 4)
        Me.btn03.Margin = New System.Windows.Forms.Padding(4)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(126, 29)
        Me.btn03.TabIndex = 2
        Me.btn03.Text = "選手名の昇順▲"
        Me.btn03.UseVisualStyleBackColor = True
        '
        'btn04
        '
        Me.btn04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn04.Location = New System.Drawing.Point(144, 41)
        Me.btn04.Margin = New System.Windows.Forms.Padding(4)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(126, 29)
        Me.btn04.TabIndex = 3
        Me.btn04.Text = "選手名の降順▼"
        Me.btn04.UseVisualStyleBackColor = True
        '
        'btn05
        '
        Me.btn05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn05.Location = New System.Drawing.Point(278, 4)
        Me.btn05.Margin = New System.Windows.Forms.Padding(4)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(156, 29)
        Me.btn05.TabIndex = 4
        Me.btn05.Text = "通算成績番号の昇順▲"
        Me.btn05.UseVisualStyleBackColor = True
        '
        'btn02
        '
        Me.btn02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn02.Location = New System.Drawing.Point(10, 41)
        Me.btn02.Margin = New System.Windows.Forms.Padding(4)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(126, 29)
        Me.btn02.TabIndex = 1
        Me.btn02.Text = "チーム名の降順▼"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn01.Location = New System.Drawing.Point(10, 4)
        Me.btn01.Margin = New System.Windows.Forms.Padding(4)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(126, 29)
        Me.btn01.TabIndex = 0
        Me.btn01.Text = "チーム名の昇順▲"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.lbl01)
        Me.pnl03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl03.Location = New System.Drawing.Point(0, 0)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(988, 29)
        Me.pnl03.TabIndex = 0
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(10, 4)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(172, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = ""
        Me.lbl01.Text = "通算成績の番号編集"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.pnl07)
        Me.pnl06.Location = New System.Drawing.Point(10, 627)
        Me.pnl06.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(992, 45)
        Me.pnl06.TabIndex = 1
        '
        'pnl07
        '
        Me.pnl07.Controls.Add(Me.btnAdd)
        Me.pnl07.Controls.Add(Me.btnClose)
        Me.pnl07.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl07.Location = New System.Drawing.Point(772, 0)
        Me.pnl07.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl07.Name = "pnl07"
        Me.pnl07.Size = New System.Drawing.Size(220, 45)
        Me.pnl07.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnAdd.Location = New System.Drawing.Point(8, 7)
        Me.btnAdd.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(100, 29)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "更新(F10)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnClose.Location = New System.Drawing.Point(116, 7)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 29)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'FxLabel3
        '
        Me.FxLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel3.ForeColor = System.Drawing.Color.Red
        Me.FxLabel3.ItemHeadline = True
        Me.FxLabel3.Location = New System.Drawing.Point(150, 15)
        Me.FxLabel3.Name = "FxLabel3"
        Me.FxLabel3.Size = New System.Drawing.Size(742, 24)
        Me.FxLabel3.TabIndex = 4
        Me.FxLabel3.Text = "※削除をした場合は、通算成績の履歴も削除します。"
        Me.FxLabel3.UseMnemonic = False
        Me.FxLabel3.Visible = False
        '
        'SBE010
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(1016, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "SBE010"
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.FxPanel1.ResumeLayout(False)
        Me.FxPanel1.PerformLayout()
        Me.pnl05.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.pnl07.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl06 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl07 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn06 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn03 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn04 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn05 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnAlloff As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAllon As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents FxPanel1 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel3 As NC.Fx.Windows.Forms.FxLabel

End Class
