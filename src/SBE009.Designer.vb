<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE009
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
        Me.components = New System.ComponentModel.Container()
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim MappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim FxBodyControl2 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.pnl00 = New NC.Fx.Windows.Forms.FxPanel()
        Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox()
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnClear = New NC.Fx.Windows.Forms.FxButton()
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton()
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnCSVOutput = New NC.Fx.Windows.Forms.FxButton()
        Me.btnCSVInput = New NC.Fx.Windows.Forms.FxButton()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.Header = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl02.SuspendLayout()
        Me.pnl00.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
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
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.txt03)
        Me.pnl02.Controls.Add(Me.FxLabel2)
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.txt02)
        Me.pnl02.Controls.Add(Me.lbl02)
        Me.pnl02.Controls.Add(Me.txt01)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Location = New System.Drawing.Point(9, 45)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(910, 577)
        Me.pnl02.TabIndex = 1
        '
        'txt03
        '
        Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txt03.Location = New System.Drawing.Point(174, 60)
        Me.txt03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt03.MaxLength = 32
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(266, 22)
        Me.txt03.TabIndex = 4
        Me.txt03.Text = "Ｋ（１６）－－－－－－－－－－Ｋ"
        Me.txt03.Value = "Ｋ（１６）－－－－－－－－－－Ｋ"
        '
        'FxLabel2
        '
        Me.FxLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel2.ForeColor = System.Drawing.Color.White
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(10, 60)
        Me.FxLabel2.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(160, 22)
        Me.FxLabel2.TabIndex = 5
        Me.FxLabel2.Text = "英語表記"
        Me.FxLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel2.UseMnemonic = False
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ColumnElement4.Lock = True
        ColumnElement4.Width = 30
        ColumnElement5.Lock = True
        ColumnElement5.Width = 83
        ColumnElement6.Lock = True
        ColumnElement6.Width = 450
        ColumnElement7.Lock = True
        ColumnElement7.Visible = False
        ColumnElement8.Visible = False
        ColumnElement8.Width = 10
        ColumnElement9.Width = 250
        Me.spd01.Columns.Add(ColumnElement4)
        Me.spd01.Columns.Add(ColumnElement5)
        Me.spd01.Columns.Add(ColumnElement6)
        Me.spd01.Columns.Add(ColumnElement7)
        Me.spd01.Columns.Add(ColumnElement8)
        Me.spd01.Columns.Add(ColumnElement9)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 583
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 454)
        Me.spd01.HorizontalScroll.Maximum = 583
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(857, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 94)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        RowElement2.Height = 23
        RowElement2.Lock = True
        RowElement3.Lock = True
        Me.spd01.Rows.Add(RowElement2)
        Me.spd01.Rows.Add(RowElement3)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.RowSelect
        MappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell1.Column = 0
        MappingCell1.ForeColor = System.Drawing.Color.White
        MappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell1.Row = 0
        MappingCell1.Text = "No."
        MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell2.Column = 1
        MappingCell2.ForeColor = System.Drawing.Color.White
        MappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell2.Row = 0
        MappingCell2.Text = "表示順"
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell3.Column = 2
        MappingCell3.ForeColor = System.Drawing.Color.White
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell3.Row = 0
        MappingCell3.Text = "第ｎ回戦・第ｎ試合"
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell4.BottomLineColor = System.Drawing.Color.White
        MappingCell4.Column = 3
        MappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell4.Row = 0
        MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell5.Column = 4
        MappingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell5.Row = 0
        MappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell6.Column = 5
        MappingCell6.ForeColor = System.Drawing.Color.White
        MappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell6.Row = 0
        MappingCell6.Text = "英語表記"
        MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell7.Column = 0
        MappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell7.MappingName = "NO"
        MappingCell7.Row = 1
        MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell8.Column = 1
        MappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell8.MappingName = "HYOJIJYUN"
        MappingCell8.Row = 1
        MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell9.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell9.Column = 2
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell9.MappingName = "N_KAISEN"
        MappingCell9.Row = 1
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell10.Column = 3
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell10.MappingName = "ID"
        MappingCell10.Row = 1
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell11.Column = 4
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell11.MappingName = "KBN"
        MappingCell11.Row = 1
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell12.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell12.Column = 5
        MappingCell12.ImageAlignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell12.MappingName = "ENGLISH"
        MappingCell12.Row = 1
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(MappingCell1)
        Me.spd01.SettingCells.Add(MappingCell2)
        Me.spd01.SettingCells.Add(MappingCell3)
        Me.spd01.SettingCells.Add(MappingCell4)
        Me.spd01.SettingCells.Add(MappingCell5)
        Me.spd01.SettingCells.Add(MappingCell6)
        Me.spd01.SettingCells.Add(MappingCell7)
        Me.spd01.SettingCells.Add(MappingCell8)
        Me.spd01.SettingCells.Add(MappingCell9)
        Me.spd01.SettingCells.Add(MappingCell10)
        Me.spd01.SettingCells.Add(MappingCell11)
        Me.spd01.SettingCells.Add(MappingCell12)
        Me.spd01.Size = New System.Drawing.Size(878, 475)
        Me.spd01.TabIndex = 4
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(857, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 454)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt02.Location = New System.Drawing.Point(174, 33)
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
        Me.lbl02.Location = New System.Drawing.Point(10, 33)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(160, 22)
        Me.lbl02.TabIndex = 2
        Me.lbl02.Text = "第ｎ回戦"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.AllowSpace = False
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt01.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.半角数字
        Me.txt01.Location = New System.Drawing.Point(174, 6)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.半角数字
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
        Me.lbl01.Location = New System.Drawing.Point(10, 6)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(160, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Text = "表示順"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'pnl00
        '
        Me.pnl00.BackColor = System.Drawing.Color.White
        Me.pnl00.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl00.Controls.Add(Me.cmb01)
        Me.pnl00.Controls.Add(Me.FxLabel1)
        Me.pnl00.Location = New System.Drawing.Point(9, 9)
        Me.pnl00.Name = "pnl00"
        Me.pnl00.Size = New System.Drawing.Size(910, 35)
        Me.pnl00.TabIndex = 0
        '
        'cmb01
        '
        Me.cmb01.DefaultValue = "0"
        Me.cmb01.DisplayName = "1"
        Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb01.FormattingEnabled = True
        Me.cmb01.Items.AddRange(New Object() {"0：第ｎ回戦", "1：第ｎ試合"})
        Me.cmb01.Location = New System.Drawing.Point(174, 3)
        Me.cmb01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(139, 23)
        Me.cmb01.TabIndex = 1
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.White
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(10, 4)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(160, 22)
        Me.FxLabel1.TabIndex = 0
        Me.FxLabel1.Tag = "title"
        Me.FxLabel1.Text = "区分"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel1.UseMnemonic = False
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.AutoSize = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl00)
        Me.pnl01.Controls.Add(Me.pnl03)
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
        Me.pnl03.TabIndex = 2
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
        Me.btnCSVInput.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCSVInput.Location = New System.Drawing.Point(3, 10)
        Me.btnCSVInput.Name = "btnCSVInput"
        Me.btnCSVInput.Size = New System.Drawing.Size(88, 23)
        Me.btnCSVInput.TabIndex = 0
        Me.btnCSVInput.Text = "Excel読込(F3)"
        Me.btnCSVInput.UseVisualStyleBackColor = True
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl02
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.txt01
        Me.Body.Enabled = False
        '
        'Header
        '
        FxBodyControl2.Target = Me.pnl00
        Me.Header.Controls.Add(FxBodyControl2)
        Me.Header.DefaultFocus = Me.cmb01
        Me.Header.VerifyTrigger = Me.cmb01
        '
        'SBE009
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.Bodys.Add(Me.Header)
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(932, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE009"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.pnl00.ResumeLayout(False)
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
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
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl00 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents cmb01 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents Header As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents txt03 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
End Class
