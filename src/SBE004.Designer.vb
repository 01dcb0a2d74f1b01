<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE004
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
        Dim column6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim fxbodycontrol1 As NC.Fx.Windows.Forms.FxBodyControl
        Dim cell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim cell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim mappingcell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim row1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim row2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        cell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cell2 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cell3 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cell4 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cell5 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        cell6 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell2 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell3 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell4 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell5 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        mappingcell6 = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        fxbodycontrol1 = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxPanel1 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton
        Me.btnCSVOutput = New NC.Fx.Windows.Forms.FxButton
        Me.btnCSVInput = New NC.Fx.Windows.Forms.FxButton
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.btnClear = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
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
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Controls.Add(Me.txt01)
        Me.pnl02.Controls.Add(Me.lbl02)
        Me.pnl02.Controls.Add(Me.txt02)
        Me.pnl02.Controls.Add(Me.lbl03)
        Me.pnl02.Controls.Add(Me.txt03)
        Me.pnl02.Controls.Add(Me.lbl04)
        Me.pnl02.Controls.Add(Me.cmb01)
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(981, 613)
        Me.pnl02.TabIndex = 2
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
        Me.lbl01.TabIndex = 10
        Me.lbl01.Tag = ""
        Me.lbl01.Text = "チーム番号"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt01.Location = New System.Drawing.Point(157, 4)
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(45, 22)
        Me.txt01.TabIndex = 1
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
        Me.lbl02.Size = New System.Drawing.Size(140, 22)
        Me.lbl02.TabIndex = 11
        Me.lbl02.Tag = ""
        Me.lbl02.Text = "チーム名"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt02.Location = New System.Drawing.Point(157, 31)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(563, 22)
        Me.txt02.TabIndex = 2
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(10, 58)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 12
        Me.lbl03.Tag = ""
        Me.lbl03.Text = "チーム名(英語表記)"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'txt03
        '
        Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txt03.Location = New System.Drawing.Point(157, 58)
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(563, 22)
        Me.txt03.TabIndex = 3
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(10, 85)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 13
        Me.lbl04.Tag = ""
        Me.lbl04.Text = "都道府県"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
        '
        'cmb01
        '
        Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb01.FormattingEnabled = True
        Me.cmb01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmb01.Location = New System.Drawing.Point(157, 85)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(237, 23)
        Me.cmb01.TabIndex = 4
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        column1.Lock = True
        column1.Width = 30
        column2.Lock = True
        column2.Width = 90
        column3.Lock = True
        column3.Width = 330
        column4.Lock = True
        column4.Width = 150
        column5.Lock = True
        column5.Width = 300
        column6.Lock = True
        column6.Width = 0
        Me.spd01.Columns.Add(column1)
        Me.spd01.Columns.Add(column2)
        Me.spd01.Columns.Add(column3)
        Me.spd01.Columns.Add(column4)
        Me.spd01.Columns.Add(column5)
        Me.spd01.Columns.Add(column6)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 400
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 469)
        Me.spd01.HorizontalScroll.Maximum = 400
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(907, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 116)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        row1.Height = 23
        row1.Lock = True
        row2.Lock = True
        Me.spd01.Rows.Add(row1)
        Me.spd01.Rows.Add(row2)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Aero
        cell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell1.Column = 0
        cell1.ForeColor = System.Drawing.Color.White
        cell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell1.Row = 0
        cell1.Text = "No."
        cell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell2.Column = 1
        cell2.ForeColor = System.Drawing.Color.White
        cell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell2.Row = 0
        cell2.Text = "チーム番号"
        cell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell3.Column = 2
        cell3.ForeColor = System.Drawing.Color.White
        cell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell3.Row = 0
        cell3.Text = "チーム名"
        cell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell4.Column = 3
        cell4.ForeColor = System.Drawing.Color.White
        cell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell4.Row = 0
        cell4.Text = "都道府県"
        cell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell5.Column = 4
        cell5.ForeColor = System.Drawing.Color.White
        cell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell5.Row = 0
        cell5.Text = "チーム名(英語表記)"
        cell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        cell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        cell6.Column = 5
        cell6.ForeColor = System.Drawing.Color.White
        cell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        cell6.Row = 0
        cell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        mappingcell1.Column = 0
        mappingcell1.ForeColor = System.Drawing.Color.White
        mappingcell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell1.MappingName = "NO"
        mappingcell1.Row = 1
        mappingcell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell2.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell2.Column = 1
        mappingcell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell2.MappingName = "チーム番号"
        mappingcell2.Row = 1
        mappingcell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell3.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell3.Column = 2
        mappingcell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell3.MappingName = "チーム名"
        mappingcell3.Row = 1
        mappingcell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell4.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell4.Column = 3
        mappingcell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell4.MappingName = "都道府県"
        mappingcell4.Row = 1
        mappingcell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell5.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell5.Column = 4
        mappingcell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell5.MappingName = "チーム名英語表記"
        mappingcell5.Row = 1
        mappingcell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        mappingcell6.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        mappingcell6.Column = 5
        mappingcell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        mappingcell6.MappingName = "ＩＤ"
        mappingcell6.Row = 1
        mappingcell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(cell1)
        Me.spd01.SettingCells.Add(cell2)
        Me.spd01.SettingCells.Add(cell3)
        Me.spd01.SettingCells.Add(cell4)
        Me.spd01.SettingCells.Add(cell5)
        Me.spd01.SettingCells.Add(cell6)
        Me.spd01.SettingCells.Add(mappingcell1)
        Me.spd01.SettingCells.Add(mappingcell2)
        Me.spd01.SettingCells.Add(mappingcell3)
        Me.spd01.SettingCells.Add(mappingcell4)
        Me.spd01.SettingCells.Add(mappingcell5)
        Me.spd01.SettingCells.Add(mappingcell6)
        Me.spd01.Size = New System.Drawing.Size(928, 490)
        Me.spd01.TabIndex = 5
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(907, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 469)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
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
        Me.FxPanel1.Controls.Add(Me.btnPrint)
        Me.FxPanel1.Controls.Add(Me.btnCSVOutput)
        Me.FxPanel1.Controls.Add(Me.btnCSVInput)
        Me.FxPanel1.Dock = System.Windows.Forms.DockStyle.Left
        Me.FxPanel1.Location = New System.Drawing.Point(0, 0)
        Me.FxPanel1.Name = "FxPanel1"
        Me.FxPanel1.Size = New System.Drawing.Size(300, 45)
        Me.FxPanel1.TabIndex = 1
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(207, 10)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(85, 23)
        Me.btnPrint.TabIndex = 2
        Me.btnPrint.Text = "印刷(F1)"
        Me.btnPrint.UseVisualStyleBackColor = True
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
        Me.pnl04.Controls.Add(Me.btn01)
        Me.pnl04.Controls.Add(Me.btnClear)
        Me.pnl04.Controls.Add(Me.btnAdd)
        Me.pnl04.Controls.Add(Me.btnModify)
        Me.pnl04.Controls.Add(Me.btnDelete)
        Me.pnl04.Controls.Add(Me.btnClose)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl04.Location = New System.Drawing.Point(444, 0)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(535, 45)
        Me.pnl04.TabIndex = 2
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(0, 10)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(115, 23)
        Me.btn01.TabIndex = 0
        Me.btn01.Text = "選手の登録(F5)"
        Me.btn01.UseVisualStyleBackColor = True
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
        'fxbodycontrol1
        '
        fxbodycontrol1.Target = Me.pnl01
        '
        'Body
        '
        Me.Body.Controls.Add(fxbodycontrol1)
        Me.Body.DefaultFocus = Me.txt01
        '
        'SBE004
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1004, 726)
        Me.Controls.Add(Me.pnl01)
        Me.KeyPreview = True
        Me.Name = "SBE004"
        Me.Text = "チーム・選手の登録"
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
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt03 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmb01 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxPanel1 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCSVOutput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCSVInput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClear As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody

End Class
