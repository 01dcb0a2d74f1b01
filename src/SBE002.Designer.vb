<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE002
    Inherits NCCommonLib.AbsInputForm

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
        Dim column1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim column5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim fxbodycontrol1 As NC.Fx.Windows.Forms.FxBodyControl
        Dim cell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell48 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim row23 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim row24 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        cell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell2 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell3 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell4 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell5 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cell46 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell48 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell6 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell7 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        fxbodycontrol1 = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnUp = New NC.Fx.Windows.Forms.FxButton
        Me.btnDown = New NC.Fx.Windows.Forms.FxButton
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxPanel1 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnCSVOutput = New NC.Fx.Windows.Forms.FxButton
        Me.btnCSVInput = New NC.Fx.Windows.Forms.FxButton
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnClear = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.FxPanel1.SuspendLayout()
        Me.pnl04.SuspendLayout()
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
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1004, 678)
        Me.pnl01.TabIndex = 3
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.txt02)
        Me.pnl02.Controls.Add(Me.FxLabel1)
        Me.pnl02.Controls.Add(Me.btnUp)
        Me.pnl02.Controls.Add(Me.btnDown)
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.txt01)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(981, 613)
        Me.pnl02.TabIndex = 2
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txt02.Location = New System.Drawing.Point(157, 31)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(563, 22)
        Me.txt02.TabIndex = 2
        Me.txt02.Text = "Ｋ（３０）－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
        Me.txt02.Value = "Ｋ（３０）－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.White
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(10, 31)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(140, 22)
        Me.FxLabel1.TabIndex = 5
        Me.FxLabel1.Tag = ""
        Me.FxLabel1.Text = "会場名(英語表記)"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel1.UseMnemonic = False
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(945, 33)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(27, 24)
        Me.btnUp.TabIndex = 4
        Me.btnUp.Text = "▲"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(945, 63)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(27, 24)
        Me.btnDown.TabIndex = 5
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        column1.Lock = True
        column1.Width = 30
        column2.Width = 450
        column3.Lock = True
        column3.Width = 0
        column4.Lock = True
        column4.Width = 0
        column5.Width = 400
        Me.spd01.Columns.Add(column1)
        Me.spd01.Columns.Add(column2)
        Me.spd01.Columns.Add(column3)
        Me.spd01.Columns.Add(column4)
        Me.spd01.Columns.Add(column5)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 400
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 521)
        Me.spd01.HorizontalScroll.Maximum = 400
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(907, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 62)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        row23.Height = 23
        row23.Lock = True
        row24.Lock = True
        Me.spd01.Rows.Add(row23)
        Me.spd01.Rows.Add(row24)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Aero
        cell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell1.Column = 0
        cell1.ForeColor = System.Drawing.Color.White
        cell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell1.Row = 0
        cell1.Text = "No."
        cell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        mappingcell2.Column = 1
        mappingcell2.ForeColor = System.Drawing.Color.White
        mappingcell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell2.Row = 0
        mappingcell2.Text = "会場名"
        mappingcell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell3.Column = 2
        mappingcell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell3.Row = 0
        mappingcell3.Text = "表示順"
        mappingcell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell4.Column = 3
        mappingcell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell4.Row = 0
        mappingcell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        mappingcell5.Column = 4
        mappingcell5.ForeColor = System.Drawing.Color.White
        mappingcell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell5.Row = 0
        mappingcell5.Text = "会場名(英語表記)"
        mappingcell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        mappingcell1.Column = 0
        mappingcell1.ForeColor = System.Drawing.Color.White
        mappingcell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell1.MappingName = "NO"
        mappingcell1.Row = 1
        mappingcell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cell46.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        cell46.Column = 1
        cell46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell46.MappingName = "KAIJYO_NM"
        cell46.Row = 1
        cell46.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２" & _
            "３４５６７８９０"
        cell46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell48.Column = 2
        mappingcell48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell48.MappingName = "DISP_NO"
        mappingcell48.Row = 1
        mappingcell48.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell6.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell6.Column = 3
        mappingcell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell6.MappingName = "SEQ"
        mappingcell6.Row = 1
        mappingcell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell7.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell7.Column = 4
        mappingcell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell7.MappingName = "KAIJYO_NM_ENG"
        mappingcell7.Row = 1
        mappingcell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(cell1)
        Me.spd01.SettingCells.Add(mappingcell2)
        Me.spd01.SettingCells.Add(mappingcell3)
        Me.spd01.SettingCells.Add(mappingcell4)
        Me.spd01.SettingCells.Add(mappingcell5)
        Me.spd01.SettingCells.Add(mappingcell1)
        Me.spd01.SettingCells.Add(cell46)
        Me.spd01.SettingCells.Add(mappingcell48)
        Me.spd01.SettingCells.Add(mappingcell6)
        Me.spd01.SettingCells.Add(mappingcell7)
        Me.spd01.Size = New System.Drawing.Size(928, 542)
        Me.spd01.TabIndex = 3
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(907, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 521)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt01.Location = New System.Drawing.Point(157, 4)
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(563, 22)
        Me.txt01.TabIndex = 1
        Me.txt01.Text = "Ｋ（３０）－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
        Me.txt01.Value = "Ｋ（３０）－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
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
        Me.lbl01.Size = New System.Drawing.Size(140, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = ""
        Me.lbl01.Text = "会場名"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.FxPanel1)
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 622)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(979, 45)
        Me.pnl03.TabIndex = 1
        '
        'FxPanel1
        '
        Me.FxPanel1.Controls.Add(Me.btnCSVOutput)
        Me.FxPanel1.Controls.Add(Me.btnCSVInput)
        Me.FxPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FxPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FxPanel1.Name = "FxPanel1"
        Me.FxPanel1.Size = New System.Drawing.Size(210, 45)
        Me.FxPanel1.TabIndex = 1
        '
        'btnCSVOutput
        '
        Me.btnCSVOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCSVOutput.Location = New System.Drawing.Point(105, 10)
        Me.btnCSVOutput.Name = "btnCSVOutput"
        Me.btnCSVOutput.Size = New System.Drawing.Size(95, 23)
        Me.btnCSVOutput.TabIndex = 1
        Me.btnCSVOutput.Text = "Excel出力(F4)"
        Me.btnCSVOutput.UseVisualStyleBackColor = True
        '
        'btnCSVInput
        '
        Me.btnCSVInput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCSVInput.Location = New System.Drawing.Point(3, 10)
        Me.btnCSVInput.Name = "btnCSVInput"
        Me.btnCSVInput.Size = New System.Drawing.Size(95, 23)
        Me.btnCSVInput.TabIndex = 0
        Me.btnCSVInput.Text = "Excel読込(F3)"
        Me.btnCSVInput.UseVisualStyleBackColor = True
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.btnClear)
        Me.pnl04.Controls.Add(Me.btn01)
        Me.pnl04.Controls.Add(Me.btnAdd)
        Me.pnl04.Controls.Add(Me.btnClose)
        Me.pnl04.Controls.Add(Me.btnModify)
        Me.pnl04.Controls.Add(Me.btnDelete)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl04.Location = New System.Drawing.Point(454, 0)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(525, 45)
        Me.pnl04.TabIndex = 2
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(121, 10)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "クリア(F6)"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(10, 10)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(105, 23)
        Me.btn01.TabIndex = 0
        Me.btn01.Text = "並び順確定(F5)"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(202, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "追加(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(445, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(283, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 3
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(364, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 4
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'fxbodycontrol1
        '
        fxbodycontrol1.Target = Me.pnl01
        '
        'Body
        '
        Me.Body.Controls.Add(fxbodycontrol1)
        Me.Body.DefaultFocus = Me.txt01
        '
        'SBE002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1004, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE002"
        Me.Text = "Form3"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.pnl03.ResumeLayout(False)
        Me.FxPanel1.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnUp As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDown As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxPanel1 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnCSVOutput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCSVInput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnClear As NC.Fx.Windows.Forms.FxButton

End Class
