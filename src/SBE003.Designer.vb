<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBE003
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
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
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim FxBodyControl2 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim MappingCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell74 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell84 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell94 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell104 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell114 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell65 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim MappingCell75 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
        Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.FxLabel3 = New NC.Fx.Windows.Forms.FxLabel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel()
        Me.cmbPrintHani = New NC.Fx.Windows.Forms.FxComboBox()
        Me.cmbPrint = New NC.Fx.Windows.Forms.FxComboBox()
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton()
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btnKanaSortDesc = New NC.Fx.Windows.Forms.FxButton()
        Me.btnKanaSortAsc = New NC.Fx.Windows.Forms.FxButton()
        Me.cmb02 = New NC.Fx.Windows.Forms.FxComboBox()
        Me.btnUp = New NC.Fx.Windows.Forms.FxButton()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btnDown = New NC.Fx.Windows.Forms.FxButton()
        Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.btnCSVInput = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl07 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnClear = New NC.Fx.Windows.Forms.FxButton()
        Me.btnBack = New NC.Fx.Windows.Forms.FxButton()
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton()
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton()
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl08 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnCSVOutput = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.Herder = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl02.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.pnl07.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl08.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.pnl01.SuspendLayout()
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
        Me.pnl02.Controls.Add(Me.cmb01)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(910, 32)
        Me.pnl02.TabIndex = 0
        '
        'cmb01
        '
        Me.cmb01.DefaultValue = "0"
        Me.cmb01.DisplayName = "1"
        Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb01.FormattingEnabled = True
        Me.cmb01.Items.AddRange(New Object() {"0：全件", "1：審判員", "2：記録員", "3：放送員"})
        Me.cmb01.Location = New System.Drawing.Point(154, 3)
        Me.cmb01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(139, 23)
        Me.cmb01.TabIndex = 1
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
        Me.lbl01.Tag = "title"
        Me.lbl01.Text = "区分"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 41)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Padding = New System.Windows.Forms.Padding(0, 8, 0, 0)
        Me.pnl03.Size = New System.Drawing.Size(910, 581)
        Me.pnl03.TabIndex = 1
        '
        'pnl04
        '
        Me.pnl04.BackColor = System.Drawing.Color.White
        Me.pnl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl04.Controls.Add(Me.txt03)
        Me.pnl04.Controls.Add(Me.FxLabel3)
        Me.pnl04.Controls.Add(Me.GroupBox4)
        Me.pnl04.Controls.Add(Me.btnKanaSortDesc)
        Me.pnl04.Controls.Add(Me.btnKanaSortAsc)
        Me.pnl04.Controls.Add(Me.cmb02)
        Me.pnl04.Controls.Add(Me.btnUp)
        Me.pnl04.Controls.Add(Me.lbl02)
        Me.pnl04.Controls.Add(Me.btnDown)
        Me.pnl04.Controls.Add(Me.txt02)
        Me.pnl04.Controls.Add(Me.lbl03)
        Me.pnl04.Controls.Add(Me.lbl04)
        Me.pnl04.Controls.Add(Me.txt01)
        Me.pnl04.Controls.Add(Me.spd01)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl04.Location = New System.Drawing.Point(0, 8)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(910, 573)
        Me.pnl04.TabIndex = 0
        '
        'txt03
        '
        Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03.ImeMode = System.Windows.Forms.ImeMode.Alpha
        Me.txt03.Location = New System.Drawing.Point(430, 59)
        Me.txt03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(180, 22)
        Me.txt03.TabIndex = 6
        Me.txt03.Text = "Ｋ（１０）－－－－Ｋ"
        Me.txt03.Value = "Ｋ（１０）－－－－Ｋ"
        '
        'FxLabel3
        '
        Me.FxLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel3.ForeColor = System.Drawing.Color.White
        Me.FxLabel3.ItemHeadline = True
        Me.FxLabel3.Location = New System.Drawing.Point(338, 58)
        Me.FxLabel3.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel3.Name = "FxLabel3"
        Me.FxLabel3.Size = New System.Drawing.Size(88, 22)
        Me.FxLabel3.TabIndex = 16
        Me.FxLabel3.Text = "英語表記"
        Me.FxLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel3.UseMnemonic = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FxLabel1)
        Me.GroupBox4.Controls.Add(Me.cmbPrintHani)
        Me.GroupBox4.Controls.Add(Me.cmbPrint)
        Me.GroupBox4.Controls.Add(Me.btnPrint)
        Me.GroupBox4.Controls.Add(Me.FxLabel2)
        Me.GroupBox4.Location = New System.Drawing.Point(696, 449)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(190, 117)
        Me.GroupBox4.TabIndex = 13
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "印刷"
        '
        'FxLabel1
        '
        Me.FxLabel1.AutoSize = True
        Me.FxLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.25!)
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(11, 34)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(59, 13)
        Me.FxLabel1.TabIndex = 15
        Me.FxLabel1.Text = "印刷範囲"
        Me.FxLabel1.UseMnemonic = False
        '
        'cmbPrintHani
        '
        Me.cmbPrintHani.DefaultValue = "0"
        Me.cmbPrintHani.DisplayName = "1"
        Me.cmbPrintHani.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPrintHani.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrintHani.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.cmbPrintHani.FormattingEnabled = True
        Me.cmbPrintHani.Items.AddRange(New Object() {"0：全件", "1：審判員", "2：記録員", "3：放送員"})
        Me.cmbPrintHani.Location = New System.Drawing.Point(73, 28)
        Me.cmbPrintHani.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmbPrintHani.Name = "cmbPrintHani"
        Me.cmbPrintHani.Size = New System.Drawing.Size(100, 20)
        Me.cmbPrintHani.TabIndex = 1
        '
        'cmbPrint
        '
        Me.cmbPrint.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPrint.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrint.FormattingEnabled = True
        Me.cmbPrint.Items.AddRange(New Object() {"登録順", "カナ名称順"})
        Me.cmbPrint.Location = New System.Drawing.Point(73, 59)
        Me.cmbPrint.Name = "cmbPrint"
        Me.cmbPrint.Size = New System.Drawing.Size(100, 20)
        Me.cmbPrint.TabIndex = 4
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(88, 85)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 7
        Me.btnPrint.Text = "印刷(F1)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'FxLabel2
        '
        Me.FxLabel2.AutoSize = True
        Me.FxLabel2.Font = New System.Drawing.Font("MS UI Gothic", 9.25!)
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(11, 62)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(46, 13)
        Me.FxLabel2.TabIndex = 10
        Me.FxLabel2.Text = "印刷順"
        Me.FxLabel2.UseMnemonic = False
        '
        'btnKanaSortDesc
        '
        Me.btnKanaSortDesc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaSortDesc.Location = New System.Drawing.Point(698, 199)
        Me.btnKanaSortDesc.Name = "btnKanaSortDesc"
        Me.btnKanaSortDesc.Size = New System.Drawing.Size(128, 23)
        Me.btnKanaSortDesc.TabIndex = 10
        Me.btnKanaSortDesc.Text = "カナ順並べ替え▼"
        Me.btnKanaSortDesc.UseVisualStyleBackColor = True
        '
        'btnKanaSortAsc
        '
        Me.btnKanaSortAsc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKanaSortAsc.Location = New System.Drawing.Point(698, 170)
        Me.btnKanaSortAsc.Name = "btnKanaSortAsc"
        Me.btnKanaSortAsc.Size = New System.Drawing.Size(128, 23)
        Me.btnKanaSortAsc.TabIndex = 9
        Me.btnKanaSortAsc.Text = "カナ順並べ替え▲"
        Me.btnKanaSortAsc.UseVisualStyleBackColor = True
        '
        'cmb02
        '
        Me.cmb02.DefaultValue = "0"
        Me.cmb02.DisplayName = "1"
        Me.cmb02.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb02.FormattingEnabled = True
        Me.cmb02.Items.AddRange(New Object() {"1：審判員", "2：記録員", "3：放送員"})
        Me.cmb02.Location = New System.Drawing.Point(154, 3)
        Me.cmb02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb02.Name = "cmb02"
        Me.cmb02.Size = New System.Drawing.Size(139, 23)
        Me.cmb02.TabIndex = 1
        '
        'btnUp
        '
        Me.btnUp.Location = New System.Drawing.Point(698, 86)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(27, 24)
        Me.btnUp.TabIndex = 7
        Me.btnUp.Text = "▲"
        Me.btnUp.UseVisualStyleBackColor = True
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(10, 4)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(140, 22)
        Me.lbl02.TabIndex = 0
        Me.lbl02.Tag = "title"
        Me.lbl02.Text = "区分"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'btnDown
        '
        Me.btnDown.Location = New System.Drawing.Point(698, 116)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(27, 24)
        Me.btnDown.TabIndex = 8
        Me.btnDown.Text = "▼"
        Me.btnDown.UseVisualStyleBackColor = True
        '
        'txt02
        '
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.ImeMode = System.Windows.Forms.ImeMode.KatakanaHalf
        Me.txt02.Location = New System.Drawing.Point(154, 58)
        Me.txt02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(180, 22)
        Me.txt02.TabIndex = 5
        Me.txt02.Text = "K(20)--------------K"
        Me.txt02.Value = "K(20)--------------K"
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
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 2
        Me.lbl03.Tag = "title"
        Me.lbl03.Text = "氏名（漢字）"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(10, 58)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 4
        Me.lbl04.Tag = "title"
        Me.lbl04.Text = "氏名（カナ）"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.txt01.Location = New System.Drawing.Point(154, 31)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.Size = New System.Drawing.Size(180, 22)
        Me.txt01.TabIndex = 3
        Me.txt01.Text = "Ｋ（１０）－－－－Ｋ"
        Me.txt01.Value = "Ｋ（１０）－－－－Ｋ"
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ColumnElement1.Lock = True
        ColumnElement1.Width = 30
        ColumnElement2.Lock = True
        ColumnElement2.Width = 190
        ColumnElement3.Lock = True
        ColumnElement3.Width = 80
        ColumnElement4.Lock = True
        ColumnElement4.Width = 190
        ColumnElement5.Lock = True
        ColumnElement5.Width = 0
        ColumnElement6.Lock = True
        ColumnElement6.Width = 0
        ColumnElement7.Lock = True
        ColumnElement7.Width = 0
        ColumnElement8.Width = 190
        Me.spd01.Columns.Add(ColumnElement1)
        Me.spd01.Columns.Add(ColumnElement2)
        Me.spd01.Columns.Add(ColumnElement3)
        Me.spd01.Columns.Add(ColumnElement4)
        Me.spd01.Columns.Add(ColumnElement5)
        Me.spd01.Columns.Add(ColumnElement6)
        Me.spd01.Columns.Add(ColumnElement7)
        Me.spd01.Columns.Add(ColumnElement8)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = True
        Me.spd01.HorizontalScroll.LargeChange = 628
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 456)
        Me.spd01.HorizontalScroll.Maximum = 650
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(658, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 87)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        RowElement1.Height = 23
        RowElement1.Lock = True
        RowElement2.Lock = True
        Me.spd01.Rows.Add(RowElement1)
        Me.spd01.Rows.Add(RowElement2)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.OneRow
        MappingCell44.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell44.Column = 0
        MappingCell44.ForeColor = System.Drawing.Color.White
        MappingCell44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell44.Row = 0
        MappingCell44.Text = "No."
        MappingCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell54.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell54.Column = 1
        MappingCell54.ForeColor = System.Drawing.Color.White
        MappingCell54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell54.Row = 0
        MappingCell54.Text = "審判・記録・放送員名"
        MappingCell54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell64.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell64.Column = 2
        MappingCell64.ForeColor = System.Drawing.Color.White
        MappingCell64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell64.Row = 0
        MappingCell64.Text = "区分"
        MappingCell64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell74.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell74.Column = 3
        MappingCell74.ForeColor = System.Drawing.Color.White
        MappingCell74.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell74.Row = 0
        MappingCell74.SortMappingName = "YAKUIN_KANA_NM"
        MappingCell74.Text = "カナ"
        MappingCell74.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell84.Column = 4
        MappingCell84.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell84.Row = 0
        MappingCell84.Text = "表示順"
        MappingCell84.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell94.Column = 5
        MappingCell94.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell94.Row = 0
        MappingCell94.Text = "区分コード"
        MappingCell94.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell104.Column = 6
        MappingCell104.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell104.Row = 0
        MappingCell104.Text = "SEQ"
        MappingCell104.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell114.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell114.Column = 7
        MappingCell114.ForeColor = System.Drawing.Color.White
        MappingCell114.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell114.Row = 0
        MappingCell114.Text = "英語表記"
        MappingCell114.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell15.Column = 0
        MappingCell15.ForeColor = System.Drawing.Color.White
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.MappingName = "NO"
        MappingCell15.Row = 1
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell25.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell25.Column = 1
        MappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell25.MappingName = "YAKUIN_NM"
        MappingCell25.Row = 1
        MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell35.Column = 2
        MappingCell35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell35.MappingName = "KBN_NM"
        MappingCell35.Row = 1
        MappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell45.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell45.Column = 3
        MappingCell45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell45.MappingName = "YAKUIN_KANA_NM"
        MappingCell45.Row = 1
        MappingCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell55.Column = 4
        MappingCell55.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.NumberText
        MappingCell55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell55.MappingName = "DISP_NO"
        MappingCell55.Row = 1
        MappingCell55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell65.Column = 5
        MappingCell65.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell65.MappingName = "KBN_CD"
        MappingCell65.Row = 1
        MappingCell65.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell75.Column = 6
        MappingCell75.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell75.MappingName = "SEQ"
        MappingCell75.Row = 1
        MappingCell75.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Dim MappingCell85 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        MappingCell85.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell85.Column = 7
        MappingCell85.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell85.MappingName = "ENGLISH_NM"
        MappingCell85.Row = 1
        MappingCell85.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(MappingCell44)
        Me.spd01.SettingCells.Add(MappingCell54)
        Me.spd01.SettingCells.Add(MappingCell64)
        Me.spd01.SettingCells.Add(MappingCell74)
        Me.spd01.SettingCells.Add(MappingCell84)
        Me.spd01.SettingCells.Add(MappingCell94)
        Me.spd01.SettingCells.Add(MappingCell104)
        Me.spd01.SettingCells.Add(MappingCell114)
        Me.spd01.SettingCells.Add(MappingCell15)
        Me.spd01.SettingCells.Add(MappingCell25)
        Me.spd01.SettingCells.Add(MappingCell35)
        Me.spd01.SettingCells.Add(MappingCell45)
        Me.spd01.SettingCells.Add(MappingCell55)
        Me.spd01.SettingCells.Add(MappingCell65)
        Me.spd01.SettingCells.Add(MappingCell75)
        Me.spd01.SettingCells.Add(MappingCell85)
        Me.spd01.Size = New System.Drawing.Size(679, 477)
        Me.spd01.TabIndex = 6
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(658, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 456)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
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
        'pnl07
        '
        Me.pnl07.Controls.Add(Me.btnClear)
        Me.pnl07.Controls.Add(Me.btnBack)
        Me.pnl07.Controls.Add(Me.btn01)
        Me.pnl07.Controls.Add(Me.btnAdd)
        Me.pnl07.Controls.Add(Me.btnModify)
        Me.pnl07.Controls.Add(Me.btnDelete)
        Me.pnl07.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl07.Enabled = False
        Me.pnl07.Location = New System.Drawing.Point(313, 0)
        Me.pnl07.Name = "pnl07"
        Me.pnl07.Size = New System.Drawing.Size(520, 45)
        Me.pnl07.TabIndex = 1
        '
        'btnClear
        '
        Me.btnClear.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClear.Location = New System.Drawing.Point(114, 10)
        Me.btnClear.Name = "btnClear"
        Me.btnClear.Size = New System.Drawing.Size(75, 23)
        Me.btnClear.TabIndex = 1
        Me.btnClear.Text = "クリア(F6)"
        Me.btnClear.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(195, 10)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 2
        Me.btnBack.Text = "戻る(F7)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(3, 10)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(105, 23)
        Me.btn01.TabIndex = 0
        Me.btn01.Text = "並び順確定(F5)"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(277, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 3
        Me.btnAdd.Text = "追加(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(358, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 4
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(439, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.pnl07)
        Me.pnl05.Controls.Add(Me.pnl08)
        Me.pnl05.Controls.Add(Me.pnl06)
        Me.pnl05.Location = New System.Drawing.Point(9, 622)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(910, 45)
        Me.pnl05.TabIndex = 2
        '
        'pnl08
        '
        Me.pnl08.Controls.Add(Me.btnClose)
        Me.pnl08.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl08.Location = New System.Drawing.Point(833, 0)
        Me.pnl08.Name = "pnl08"
        Me.pnl08.Size = New System.Drawing.Size(77, 45)
        Me.pnl08.TabIndex = 2
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(0, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 6
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.btnCSVOutput)
        Me.pnl06.Controls.Add(Me.btnCSVInput)
        Me.pnl06.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl06.Location = New System.Drawing.Point(0, 0)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(212, 45)
        Me.pnl06.TabIndex = 0
        '
        'btnCSVOutput
        '
        Me.btnCSVOutput.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCSVOutput.Location = New System.Drawing.Point(104, 10)
        Me.btnCSVOutput.Name = "btnCSVOutput"
        Me.btnCSVOutput.Size = New System.Drawing.Size(95, 23)
        Me.btnCSVOutput.TabIndex = 1
        Me.btnCSVOutput.Text = "Excel出力(F4)"
        Me.btnCSVOutput.UseVisualStyleBackColor = True
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl05)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(932, 678)
        Me.pnl01.TabIndex = 3
        '
        'Herder
        '
        FxBodyControl1.Target = Me.pnl02
        Me.Herder.Controls.Add(FxBodyControl1)
        Me.Herder.DefaultFocus = Me.cmb01
        Me.Herder.VerifyTrigger = Me.cmb01
        '
        'Body
        '
        FxBodyControl2.Target = Me.pnl03
        Me.Body.Controls.Add(FxBodyControl2)
        Me.Body.DefaultFocus = Me.cmb02
        Me.Body.Enabled = False
        '
        'SBE003
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Herder)
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(932, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE003"
        Me.Text = "Form4"
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.pnl02.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl04.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.pnl07.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl08.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.pnl01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl06 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnCSVOutput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnCSVInput As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents txt02 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents cmb01 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnUp As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDown As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Herder As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents cmb02 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl07 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClear As NC.Fx.Windows.Forms.FxButton
    Private WithEvents btnBack As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAdd As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnModify As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnDelete As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl08 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnKanaSortAsc As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnKanaSortDesc As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents cmbPrint As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents cmbPrintHani As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel3 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txt03 As NC.Fx.Windows.Forms.FxTextBox

End Class
