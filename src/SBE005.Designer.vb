<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE005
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
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl
        Dim MappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        MappingCell1 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell2 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell3 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell4 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell5 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell6 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell7 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell8 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell9 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell10 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell11 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell12 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell13 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell14 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell15 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell16 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell17 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell18 = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        FxBodyControl1 = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.txtFirstName = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lblFirst = New NC.Fx.Windows.Forms.FxLabel()
        Me.txt04 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.grp01 = New NC.Fx.Windows.Forms.FxGroupBox()
        Me.rdo03 = New NC.Fx.Windows.Forms.FxRadioButton()
        Me.rdo01 = New NC.Fx.Windows.Forms.FxRadioButton()
        Me.rdo02 = New NC.Fx.Windows.Forms.FxRadioButton()
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
        Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl09 = New NC.Fx.Windows.Forms.FxLabel()
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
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
        Me.txtLastName = New NC.Fx.Windows.Forms.FxTextBox()
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.grp01.SuspendLayout()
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
        Me.pnl01.Size = New System.Drawing.Size(983, 678)
        Me.pnl01.TabIndex = 3
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.txtLastName)
        Me.pnl02.Controls.Add(Me.txtFirstName)
        Me.pnl02.Controls.Add(Me.lblFirst)
        Me.pnl02.Controls.Add(Me.txt04)
        Me.pnl02.Controls.Add(Me.grp01)
        Me.pnl02.Controls.Add(Me.btn02)
        Me.pnl02.Controls.Add(Me.btn01)
        Me.pnl02.Controls.Add(Me.txt03)
        Me.pnl02.Controls.Add(Me.lbl05)
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.lbl07)
        Me.pnl02.Controls.Add(Me.lbl06)
        Me.pnl02.Controls.Add(Me.lbl08)
        Me.pnl02.Controls.Add(Me.lbl02)
        Me.pnl02.Controls.Add(Me.lbl09)
        Me.pnl02.Controls.Add(Me.txt02)
        Me.pnl02.Controls.Add(Me.lbl04)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Controls.Add(Me.txt01)
        Me.pnl02.Controls.Add(Me.lbl03)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(941, 613)
        Me.pnl02.TabIndex = 1
        '
        'txtFirstName
        '
        Me.txtFirstName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFirstName.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txtFirstName.Location = New System.Drawing.Point(154, 139)
        Me.txtFirstName.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(196, 22)
        Me.txtFirstName.TabIndex = 10
        Me.txtFirstName.Text = "Ｋ（１０）－－－－Ｋ"
        Me.txtFirstName.Value = "Ｋ（１０）－－－－Ｋ"
        '
        'lblFirst
        '
        Me.lblFirst.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lblFirst.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFirst.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFirst.ForeColor = System.Drawing.Color.White
        Me.lblFirst.ItemHeadline = True
        Me.lblFirst.Location = New System.Drawing.Point(10, 138)
        Me.lblFirst.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblFirst.Name = "lblFirst"
        Me.lblFirst.Size = New System.Drawing.Size(140, 22)
        Me.lblFirst.TabIndex = 17
        Me.lblFirst.Tag = "title"
        Me.lblFirst.Text = "First/LastName"
        Me.lblFirst.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFirst.UseMnemonic = False
        '
        'txt04
        '
        Me.txt04.AllowSpace = False
        Me.txt04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt04.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt04.InputMode = CType(7, NC.Fx.Windows.Forms.EditControl.InputModeArgs)
        Me.txt04.Location = New System.Drawing.Point(154, 165)
        Me.txt04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt04.Name = "txt04"
        Me.txt04.PermitType = CType(257, NC.Fx.Windows.Forms.EditControl.PermitTypeArgs)
        Me.txt04.Size = New System.Drawing.Size(82, 22)
        Me.txt04.TabIndex = 12
        Me.txt04.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grp01
        '
        Me.grp01.Controls.Add(Me.rdo03)
        Me.grp01.Controls.Add(Me.rdo01)
        Me.grp01.Controls.Add(Me.rdo02)
        Me.grp01.DefaultValue = "R"
        Me.grp01.Location = New System.Drawing.Point(608, 15)
        Me.grp01.Name = "grp01"
        Me.grp01.Size = New System.Drawing.Size(369, 30)
        Me.grp01.TabIndex = 13
        Me.grp01.TabStop = False
        Me.grp01.Visible = False
        '
        'rdo03
        '
        Me.rdo03.DefaultValue = "S"
        Me.rdo03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdo03.Location = New System.Drawing.Point(250, 9)
        Me.rdo03.Name = "rdo03"
        Me.rdo03.Size = New System.Drawing.Size(105, 19)
        Me.rdo03.TabIndex = 2
        Me.rdo03.Text = "スイッチ"
        Me.rdo03.UseVisualStyleBackColor = True
        Me.rdo03.Visible = False
        '
        'rdo01
        '
        Me.rdo01.DefaultValue = "R"
        Me.rdo01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdo01.Location = New System.Drawing.Point(8, 9)
        Me.rdo01.Name = "rdo01"
        Me.rdo01.Size = New System.Drawing.Size(89, 19)
        Me.rdo01.TabIndex = 0
        Me.rdo01.Text = "右"
        Me.rdo01.UseVisualStyleBackColor = True
        Me.rdo01.Visible = False
        '
        'rdo02
        '
        Me.rdo02.DefaultValue = "L"
        Me.rdo02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rdo02.Location = New System.Drawing.Point(122, 9)
        Me.rdo02.Name = "rdo02"
        Me.rdo02.Size = New System.Drawing.Size(105, 19)
        Me.rdo02.TabIndex = 1
        Me.rdo02.Text = "左"
        Me.rdo02.UseVisualStyleBackColor = True
        Me.rdo02.Visible = False
        '
        'btn02
        '
        Me.btn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn02.Location = New System.Drawing.Point(797, 168)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(111, 23)
        Me.btn02.TabIndex = 16
        Me.btn02.Text = "登録順表示"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(797, 139)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(111, 23)
        Me.btn01.TabIndex = 15
        Me.btn01.Text = "背番号順表示"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'txt03
        '
        Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txt03.Location = New System.Drawing.Point(154, 111)
        Me.txt03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(196, 22)
        Me.txt03.TabIndex = 9
        Me.txt03.Text = "K(20)--------------K"
        Me.txt03.Value = "K(20)--------------K"
        '
        'lbl05
        '
        Me.lbl05.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.White
        Me.lbl05.ItemHeadline = True
        Me.lbl05.Location = New System.Drawing.Point(10, 111)
        Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(140, 22)
        Me.lbl05.TabIndex = 8
        Me.lbl05.Tag = "title"
        Me.lbl05.Text = "選手名（カナ）"
        Me.lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl05.UseMnemonic = False
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ColumnElement1.Lock = True
        ColumnElement1.Width = 30
        ColumnElement2.Lock = True
        ColumnElement2.Width = 70
        ColumnElement3.Lock = True
        ColumnElement3.Width = 190
        ColumnElement4.Lock = True
        ColumnElement4.Width = 190
        ColumnElement5.Lock = True
        ColumnElement6.Lock = True
        ColumnElement6.Visible = False
        ColumnElement6.Width = 0
        ColumnElement7.Lock = True
        ColumnElement7.Width = 0
        ColumnElement8.Width = 160
        ColumnElement9.Width = 160
        Me.spd01.Columns.Add(ColumnElement1)
        Me.spd01.Columns.Add(ColumnElement2)
        Me.spd01.Columns.Add(ColumnElement3)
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
        Me.spd01.HorizontalScroll.LargeChange = 847
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 387)
        Me.spd01.HorizontalScroll.Maximum = 850
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(902, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 196)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        RowElement2.Height = 23
        RowElement2.Lock = True
        RowElement3.Lock = True
        Me.spd01.Rows.Add(RowElement2)
        Me.spd01.Rows.Add(RowElement3)
        Me.spd01.SelectMode = CType(1, NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode)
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
        MappingCell2.Text = "背番号"
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell3.Column = 2
        MappingCell3.ForeColor = System.Drawing.Color.White
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell3.Row = 0
        MappingCell3.Text = "選手名"
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell4.Column = 3
        MappingCell4.ForeColor = System.Drawing.Color.White
        MappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell4.Row = 0
        MappingCell4.Text = "カナ"
        MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell5.Column = 4
        MappingCell5.ForeColor = System.Drawing.Color.White
        MappingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell5.Row = 0
        MappingCell5.Text = "通算成績番号"
        MappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell6.Column = 5
        MappingCell6.ForeColor = System.Drawing.Color.White
        MappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell6.Row = 0
        MappingCell6.Text = "打方"
        MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell7.Column = 6
        MappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell7.Row = 0
        MappingCell7.Text = "ID"
        MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell8.Column = 7
        MappingCell8.ForeColor = System.Drawing.Color.White
        MappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell8.Row = 0
        MappingCell8.Text = "FirstName"
        MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell9.Column = 8
        MappingCell9.ForeColor = System.Drawing.Color.White
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell9.Row = 0
        MappingCell9.Text = "LastName"
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell10.Column = 0
        MappingCell10.ForeColor = System.Drawing.Color.White
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell10.MappingName = "NO"
        MappingCell10.Row = 1
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell11.Column = 1
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell11.MappingName = "BACK_NO"
        MappingCell11.Row = 1
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell12.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell12.Column = 2
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell12.MappingName = "PLAYER_NM"
        MappingCell12.Row = 1
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell13.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell13.Column = 3
        MappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell13.MappingName = "PLAYER_KNM"
        MappingCell13.Row = 1
        MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell14.Column = 4
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell14.MappingName = "SEISEKI_TOTAL_NO"
        MappingCell14.Row = 1
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell15.Column = 5
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.MappingName = "UCHIKATA"
        MappingCell15.Row = 1
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell16.Column = 6
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell16.MappingName = "ID"
        MappingCell16.Row = 1
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell17.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell17.Column = 7
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell17.MappingName = "FirstName"
        MappingCell17.Row = 1
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell18.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell18.Column = 8
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell18.MappingName = "LastName"
        MappingCell18.Row = 1
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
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
        Me.spd01.SettingCells.Add(MappingCell13)
        Me.spd01.SettingCells.Add(MappingCell14)
        Me.spd01.SettingCells.Add(MappingCell15)
        Me.spd01.SettingCells.Add(MappingCell16)
        Me.spd01.SettingCells.Add(MappingCell17)
        Me.spd01.SettingCells.Add(MappingCell18)
        Me.spd01.Size = New System.Drawing.Size(923, 408)
        Me.spd01.TabIndex = 14
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(902, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 387)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'lbl07
        '
        Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.White
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(464, 22)
        Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(140, 22)
        Me.lbl07.TabIndex = 12
        Me.lbl07.Tag = "title"
        Me.lbl07.Text = "打方"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl07.UseMnemonic = False
        Me.lbl07.Visible = False
        '
        'lbl06
        '
        Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.White
        Me.lbl06.ItemHeadline = True
        Me.lbl06.Location = New System.Drawing.Point(10, 165)
        Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(140, 22)
        Me.lbl06.TabIndex = 10
        Me.lbl06.Tag = "title"
        Me.lbl06.Text = "通算成績番号"
        Me.lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl06.UseMnemonic = False
        '
        'lbl08
        '
        Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.Location = New System.Drawing.Point(154, 4)
        Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(37, 22)
        Me.lbl08.TabIndex = 1
        Me.lbl08.Text = "XXX"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl08.UseMnemonic = False
        Me.lbl08.Value = "XXX"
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
        Me.lbl02.TabIndex = 2
        Me.lbl02.Tag = "title"
        Me.lbl02.Text = "チーム名"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'lbl09
        '
        Me.lbl09.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09.Location = New System.Drawing.Point(154, 31)
        Me.lbl09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(253, 22)
        Me.lbl09.TabIndex = 3
        Me.lbl09.Text = "Ｋ（１５）－－－－－－－－－Ｋ"
        Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl09.UseMnemonic = False
        Me.lbl09.Value = "Ｋ（１５）－－－－－－－－－Ｋ"
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt02.Location = New System.Drawing.Point(154, 85)
        Me.txt02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(196, 22)
        Me.txt02.TabIndex = 7
        Me.txt02.Text = "Ｋ（１０）－－－－Ｋ"
        Me.txt02.Value = "Ｋ（１０）－－－－Ｋ"
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(10, 84)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 6
        Me.lbl04.Tag = "title"
        Me.lbl04.Text = "選手名（漢字）"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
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
        Me.lbl01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl01.Size = New System.Drawing.Size(140, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = "title"
        Me.lbl01.Text = "チーム番号"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.AllowSpace = False
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txt01.InputMode = CType(7, NC.Fx.Windows.Forms.EditControl.InputModeArgs)
        Me.txt01.Location = New System.Drawing.Point(154, 58)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.PermitType = CType(257, NC.Fx.Windows.Forms.EditControl.PermitTypeArgs)
        Me.txt01.Size = New System.Drawing.Size(35, 22)
        Me.txt01.TabIndex = 5
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(10, 57)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 4
        Me.lbl03.Tag = "title"
        Me.lbl03.Text = "背番号"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.pnl05)
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 622)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(935, 45)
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
        Me.pnl05.Location = New System.Drawing.Point(417, 0)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(518, 45)
        Me.pnl05.TabIndex = 1
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(116, 10)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 2
        Me.btnClear.Text = "クリア(F6)"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(197, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "追加(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(439, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 7
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(278, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 4
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(359, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 6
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
        Me.pnl04.Size = New System.Drawing.Size(210, 45)
        Me.pnl04.TabIndex = 0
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
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.txt01
        '
        'txtLastName
        '
        Me.txtLastName.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLastName.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txtLastName.Location = New System.Drawing.Point(354, 138)
        Me.txtLastName.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txtLastName.Name = "txtLastName"
        Me.txtLastName.Size = New System.Drawing.Size(196, 22)
        Me.txtLastName.TabIndex = 11
        Me.txtLastName.Text = "Ｋ（１０）－－－－Ｋ"
        Me.txtLastName.Value = "Ｋ（１０）－－－－Ｋ"
        '
        'SBE005
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(983, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE005"
        Me.Text = "Form6"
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
        Me.grp01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnCSVOutput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCSVInput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents btnClear As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents txt03 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt04 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl06 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl08 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl09 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents grp01 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rdo03 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdo01 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdo02 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents txtFirstName As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lblFirst As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txtLastName As NC.Fx.Windows.Forms.FxTextBox

End Class
