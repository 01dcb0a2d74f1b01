<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE008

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
        Me.components = New System.ComponentModel.Container
        Dim spd01_Column1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim spd01_Column2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim spd01_Column3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim spd01_Column4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim spd01_Column5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim Body1 As NC.Fx.Windows.Forms.FxBodyControl
        Dim spd01_SettingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cel_ID As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cel_JYOTAI As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cel_SSTEAM_CD As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cel_SSTEAM_NMRS As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cel_STEAM_CD As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cel_STEAM_NM As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_SettingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_SettingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_SettingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim spd01_Row3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim spd01_Row4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        spd01_SettingCell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cel_ID = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cel_JYOTAI = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cel_SSTEAM_CD = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cel_SSTEAM_NMRS = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cel_STEAM_CD = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cel_STEAM_NM = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        spd01_SettingCell2 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        spd01_SettingCell3 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        spd01_SettingCell4 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Body1 = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnClear = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnCSVOutput = New NC.Fx.Windows.Forms.FxButton
        Me.btnCSVInput = New NC.Fx.Windows.Forms.FxButton
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.TabIndex = 0
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.TabIndex = 0
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.TabIndex = 0
        '
        'txtMyteam
        '
        Me.txtMyteam.TabIndex = 0
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.TabIndex = 0
        '
        'txtGameStyle
        '
        Me.txtGameStyle.TabIndex = 0
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(932, 678)
        Me.pnl01.TabIndex = 3
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.pnl05)
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 622)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(910, 45)
        Me.pnl03.TabIndex = 1
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btnClear)
        Me.pnl05.Controls.Add(Me.btnAdd)
        Me.pnl05.Controls.Add(Me.btnClose)
        Me.pnl05.Controls.Add(Me.btnModify)
        Me.pnl05.Controls.Add(Me.btnDelete)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl05.Location = New System.Drawing.Point(501, 0)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(409, 45)
        Me.pnl05.TabIndex = 1
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClear.Location = New System.Drawing.Point(5, 10)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 0
        Me.btnClear.Text = "クリア(F6)"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnAdd.Location = New System.Drawing.Point(86, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "追加(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(329, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnModify.Location = New System.Drawing.Point(167, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 2
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnDelete.Location = New System.Drawing.Point(248, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.btnCSVOutput)
        Me.pnl04.Controls.Add(Me.btnCSVInput)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl04.Location = New System.Drawing.Point(0, 0)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(200, 45)
        Me.pnl04.TabIndex = 0
        '
        'btnCSVOutput
        '
        Me.btnCSVOutput.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnCSVOutput.Location = New System.Drawing.Point(106, 10)
        Me.btnCSVOutput.Name = "btnCSVOutput"
        Me.btnCSVOutput.Size = New System.Drawing.Size(91, 23)
        Me.btnCSVOutput.TabIndex = 1
        Me.btnCSVOutput.Text = "Excel出力(F4)"
        Me.btnCSVOutput.UseVisualStyleBackColor = True
        '
        'btnCSVInput
        '
        Me.btnCSVInput.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnCSVInput.Location = New System.Drawing.Point(3, 10)
        Me.btnCSVInput.Name = "btnCSVInput"
        Me.btnCSVInput.Size = New System.Drawing.Size(88, 23)
        Me.btnCSVInput.TabIndex = 0
        Me.btnCSVInput.Text = "Excel読込(F3)"
        Me.btnCSVInput.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.txt02)
        Me.pnl02.Controls.Add(Me.lbl02)
        Me.pnl02.Controls.Add(Me.txt01)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(910, 613)
        Me.pnl02.TabIndex = 0
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        spd01_Column1.Lock = True
        spd01_Column1.Width = 30
        spd01_Column2.Lock = True
        spd01_Column2.Width = 83
        spd01_Column3.Lock = True
        spd01_Column3.Width = 450
        spd01_Column4.Lock = True
        spd01_Column4.Visible = False
        spd01_Column5.Lock = True
        spd01_Column5.Visible = False
        Me.spd01.Columns.Add(spd01_Column1)
        Me.spd01.Columns.Add(spd01_Column2)
        Me.spd01.Columns.Add(spd01_Column3)
        Me.spd01.Columns.Add(spd01_Column4)
        Me.spd01.Columns.Add(spd01_Column5)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 583
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 479)
        Me.spd01.HorizontalScroll.Maximum = 583
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(589, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 62)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        spd01_Row3.Height = 23
        spd01_Row3.Lock = True
        spd01_Row4.Lock = True
        Me.spd01.Rows.Add(spd01_Row3)
        Me.spd01.Rows.Add(spd01_Row4)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleRow
        spd01_SettingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        spd01_SettingCell1.Column = 0
        spd01_SettingCell1.ForeColor = System.Drawing.Color.White
        spd01_SettingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_SettingCell1.Row = 0
        spd01_SettingCell1.Text = "No."
        spd01_SettingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cel_ID.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cel_ID.Column = 1
        cel_ID.ForeColor = System.Drawing.Color.White
        cel_ID.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cel_ID.Row = 0
        cel_ID.Text = "表示順"
        cel_ID.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cel_JYOTAI.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cel_JYOTAI.Column = 2
        cel_JYOTAI.ForeColor = System.Drawing.Color.White
        cel_JYOTAI.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cel_JYOTAI.Row = 0
        cel_JYOTAI.Text = "都道府県"
        cel_JYOTAI.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cel_SSTEAM_CD.Column = 0
        cel_SSTEAM_CD.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cel_SSTEAM_CD.Row = 0
        cel_SSTEAM_CD.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cel_SSTEAM_NMRS.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cel_SSTEAM_NMRS.Column = 0
        cel_SSTEAM_NMRS.ForeColor = System.Drawing.Color.White
        cel_SSTEAM_NMRS.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cel_SSTEAM_NMRS.Row = 0
        cel_SSTEAM_NMRS.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cel_STEAM_CD.Column = 0
        cel_STEAM_CD.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cel_STEAM_CD.MappingName = "NO"
        cel_STEAM_CD.Row = 1
        cel_STEAM_CD.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cel_STEAM_NM.Column = 1
        cel_STEAM_NM.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cel_STEAM_NM.MappingName = "HYOJIJYUN"
        cel_STEAM_NM.Row = 1
        cel_STEAM_NM.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_SettingCell2.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        spd01_SettingCell2.Column = 2
        spd01_SettingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_SettingCell2.MappingName = "TODOFUKEN"
        spd01_SettingCell2.Row = 1
        spd01_SettingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_SettingCell3.Column = 3
        spd01_SettingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_SettingCell3.MappingName = "ID"
        spd01_SettingCell3.Row = 1
        spd01_SettingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        spd01_SettingCell4.Column = 4
        spd01_SettingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        spd01_SettingCell4.MappingName = "PROTECT"
        spd01_SettingCell4.Row = 1
        spd01_SettingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(spd01_SettingCell1)
        Me.spd01.SettingCells.Add(cel_ID)
        Me.spd01.SettingCells.Add(cel_JYOTAI)
        Me.spd01.SettingCells.Add(cel_SSTEAM_CD)
        Me.spd01.SettingCells.Add(cel_SSTEAM_NMRS)
        Me.spd01.SettingCells.Add(cel_STEAM_CD)
        Me.spd01.SettingCells.Add(cel_STEAM_NM)
        Me.spd01.SettingCells.Add(spd01_SettingCell2)
        Me.spd01.SettingCells.Add(spd01_SettingCell3)
        Me.spd01.SettingCells.Add(spd01_SettingCell4)
        Me.spd01.Size = New System.Drawing.Size(610, 500)
        Me.spd01.TabIndex = 4
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(589, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 479)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt02.Location = New System.Drawing.Point(174, 31)
        Me.txt02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt02.MaxLength = 32
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(266, 22)
        Me.txt02.TabIndex = 3
        Me.txt02.Text = "Ｋ（１６）－－－－－－－－－－Ｋ"
        Me.txt02.Value = "Ｋ（１６）－－－－－－－－－－Ｋ"
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(10, 31)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(160, 22)
        Me.lbl02.TabIndex = 2
        Me.lbl02.Text = "都道府県・市区町村"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.AllowSpace = False
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt01.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        Me.txt01.Location = New System.Drawing.Point(174, 4)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NumericR
        Me.txt01.Size = New System.Drawing.Size(35, 22)
        Me.txt01.TabIndex = 1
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
        Me.lbl01.Size = New System.Drawing.Size(160, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Text = "表示順"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'Body
        '
        Body1.Target = Me.pnl01
        Me.Body.Controls.Add(Body1)
        Me.Body.DefaultFocus = Me.txt01
        '
        'SBE008
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(932, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE008"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClear As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnCSVOutput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCSVInput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody

End Class
