Partial Class SBE001
  Inherits NCCommonLib.AbsInputForm

  'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
  'Windows フォーム デザイナーを使用して変更できます。  
  'コード エディターを使って変更しないでください。
  <System.Diagnostics.DebuggerStepThrough()> _
  Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
    Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
    Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
    Me.txt23 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.FxLabel12 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt011 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.FxLabel7 = New NC.Fx.Windows.Forms.FxLabel()
    Me.FxLabel11 = New NC.Fx.Windows.Forms.FxLabel()
    Me.FxLabel10 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt22 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.txt21 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.cmb22 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.FxLabel9 = New NC.Fx.Windows.Forms.FxLabel()
    Me.cmb21 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.FxLabel8 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt20 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.cmb20 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.FxLabel6 = New NC.Fx.Windows.Forms.FxLabel()
    Me.cmb07 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.FxLabel5 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt14 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.txt13 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.FxLabel4 = New NC.Fx.Windows.Forms.FxLabel()
    Me.FxLabel3 = New NC.Fx.Windows.Forms.FxLabel()
    Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel()
    Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl20 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt12 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.txt11 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.txt09 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
    Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl18 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt02 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.cmb06 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.cmb05 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.cmb04 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.lbl15 = New NC.Fx.Windows.Forms.FxLabel()
    Me.cmb03 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.lbl16 = New NC.Fx.Windows.Forms.FxLabel()
    Me.cmb02 = New NC.Fx.Windows.Forms.FxComboBox()
    Me.lbl17 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt08 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt07 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt06 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl09 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt05 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.btn01 = New NC.Fx.Windows.Forms.FxButton()
    Me.txt04 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl10 = New NC.Fx.Windows.Forms.FxLabel()
    Me.txt03 = New NC.Fx.Windows.Forms.FxTextBox()
    Me.lbl11 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl14 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl12 = New NC.Fx.Windows.Forms.FxLabel()
    Me.lbl13 = New NC.Fx.Windows.Forms.FxLabel()
    Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel()
    Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
    Me.btnAdd = New NC.Fx.Windows.Forms.FxButton()
    Me.btnModify = New NC.Fx.Windows.Forms.FxButton()
    Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
    Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
    Me.pnl01.SuspendLayout()
    Me.pnl02.SuspendLayout()
    Me.pnl03.SuspendLayout()
    Me.pnl04.SuspendLayout()
    Me.SuspendLayout()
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
    Me.pnl01.Size = New System.Drawing.Size(1100, 674)
    Me.pnl01.TabIndex = 0
    '
    'pnl02
    '
    Me.pnl02.BackColor = System.Drawing.Color.White
    Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.pnl02.Controls.Add(Me.txt23)
    Me.pnl02.Controls.Add(Me.FxLabel12)
    Me.pnl02.Controls.Add(Me.txt011)
    Me.pnl02.Controls.Add(Me.FxLabel7)
    Me.pnl02.Controls.Add(Me.FxLabel11)
    Me.pnl02.Controls.Add(Me.FxLabel10)
    Me.pnl02.Controls.Add(Me.txt22)
    Me.pnl02.Controls.Add(Me.txt21)
    Me.pnl02.Controls.Add(Me.cmb22)
    Me.pnl02.Controls.Add(Me.FxLabel9)
    Me.pnl02.Controls.Add(Me.cmb21)
    Me.pnl02.Controls.Add(Me.FxLabel8)
    Me.pnl02.Controls.Add(Me.txt20)
    Me.pnl02.Controls.Add(Me.cmb20)
    Me.pnl02.Controls.Add(Me.FxLabel6)
    Me.pnl02.Controls.Add(Me.cmb07)
    Me.pnl02.Controls.Add(Me.FxLabel5)
    Me.pnl02.Controls.Add(Me.txt14)
    Me.pnl02.Controls.Add(Me.txt13)
    Me.pnl02.Controls.Add(Me.FxLabel4)
    Me.pnl02.Controls.Add(Me.FxLabel3)
    Me.pnl02.Controls.Add(Me.FxLabel2)
    Me.pnl02.Controls.Add(Me.FxLabel1)
    Me.pnl02.Controls.Add(Me.lbl20)
    Me.pnl02.Controls.Add(Me.txt12)
    Me.pnl02.Controls.Add(Me.txt11)
    Me.pnl02.Controls.Add(Me.txt09)
    Me.pnl02.Controls.Add(Me.lbl06)
    Me.pnl02.Controls.Add(Me.lbl05)
    Me.pnl02.Controls.Add(Me.lbl04)
    Me.pnl02.Controls.Add(Me.txt01)
    Me.pnl02.Controls.Add(Me.lbl01)
    Me.pnl02.Controls.Add(Me.cmb01)
    Me.pnl02.Controls.Add(Me.lbl02)
    Me.pnl02.Controls.Add(Me.lbl03)
    Me.pnl02.Controls.Add(Me.lbl18)
    Me.pnl02.Controls.Add(Me.txt02)
    Me.pnl02.Controls.Add(Me.cmb06)
    Me.pnl02.Controls.Add(Me.cmb05)
    Me.pnl02.Controls.Add(Me.cmb04)
    Me.pnl02.Controls.Add(Me.lbl15)
    Me.pnl02.Controls.Add(Me.cmb03)
    Me.pnl02.Controls.Add(Me.lbl16)
    Me.pnl02.Controls.Add(Me.cmb02)
    Me.pnl02.Controls.Add(Me.lbl17)
    Me.pnl02.Controls.Add(Me.txt08)
    Me.pnl02.Controls.Add(Me.lbl07)
    Me.pnl02.Controls.Add(Me.txt07)
    Me.pnl02.Controls.Add(Me.lbl08)
    Me.pnl02.Controls.Add(Me.txt06)
    Me.pnl02.Controls.Add(Me.lbl09)
    Me.pnl02.Controls.Add(Me.txt05)
    Me.pnl02.Controls.Add(Me.btn01)
    Me.pnl02.Controls.Add(Me.txt04)
    Me.pnl02.Controls.Add(Me.lbl10)
    Me.pnl02.Controls.Add(Me.txt03)
    Me.pnl02.Controls.Add(Me.lbl11)
    Me.pnl02.Controls.Add(Me.lbl14)
    Me.pnl02.Controls.Add(Me.lbl12)
    Me.pnl02.Controls.Add(Me.lbl13)
    Me.pnl02.Location = New System.Drawing.Point(9, 9)
    Me.pnl02.Name = "pnl02"
    Me.pnl02.Size = New System.Drawing.Size(1075, 622)
    Me.pnl02.TabIndex = 0
    '
    'txt23
    '
    Me.txt23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt23.ImeMode = System.Windows.Forms.ImeMode.Alpha
    Me.txt23.Location = New System.Drawing.Point(187, 260)
    Me.txt23.Name = "txt23"
    Me.txt23.Size = New System.Drawing.Size(237, 22)
    Me.txt23.TabIndex = 20
    Me.txt23.Text = "Ｋ（３０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    Me.txt23.Value = "Ｋ（３０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    '
    'FxLabel12
    '
    Me.FxLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel12.ForeColor = System.Drawing.Color.White
    Me.FxLabel12.ItemHeadline = True
    Me.FxLabel12.Location = New System.Drawing.Point(10, 260)
    Me.FxLabel12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel12.Name = "FxLabel12"
    Me.FxLabel12.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel12.TabIndex = 60
    Me.FxLabel12.Tag = "title"
    Me.FxLabel12.Text = "会場所在地(英語表記)"
    Me.FxLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel12.UseMnemonic = False
    '
    'txt011
    '
    Me.txt011.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt011.ImeMode = System.Windows.Forms.ImeMode.Alpha
    Me.txt011.Location = New System.Drawing.Point(187, 64)
    Me.txt011.Name = "txt011"
    Me.txt011.Size = New System.Drawing.Size(810, 22)
    Me.txt011.TabIndex = 2
    Me.txt011.Text = "Ｋ（５０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    Me.txt011.Value = "Ｋ（５０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    '
    'FxLabel7
    '
    Me.FxLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel7.ForeColor = System.Drawing.Color.White
    Me.FxLabel7.ItemHeadline = True
    Me.FxLabel7.Location = New System.Drawing.Point(10, 65)
    Me.FxLabel7.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel7.Name = "FxLabel7"
    Me.FxLabel7.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel7.TabIndex = 57
    Me.FxLabel7.Tag = "title"
    Me.FxLabel7.Text = "大会名(英語表記)"
    Me.FxLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel7.UseMnemonic = False
    '
    'FxLabel11
    '
    Me.FxLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel11.ForeColor = System.Drawing.Color.White
    Me.FxLabel11.ItemHeadline = True
    Me.FxLabel11.Location = New System.Drawing.Point(10, 11)
    Me.FxLabel11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel11.Name = "FxLabel11"
    Me.FxLabel11.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel11.TabIndex = 56
    Me.FxLabel11.Tag = "title"
    Me.FxLabel11.Text = "大会年度(西暦)"
    Me.FxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel11.UseMnemonic = False
    '
    'FxLabel10
    '
    Me.FxLabel10.AutoSize = True
    Me.FxLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel10.ItemHeadline = True
    Me.FxLabel10.Location = New System.Drawing.Point(255, 15)
    Me.FxLabel10.Name = "FxLabel10"
    Me.FxLabel10.Size = New System.Drawing.Size(39, 15)
    Me.FxLabel10.TabIndex = 55
    Me.FxLabel10.Tag = "title"
    Me.FxLabel10.Text = "年度"
    Me.FxLabel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FxLabel10.UseMnemonic = False
    '
    'txt22
    '
    Me.txt22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt22.ImeMode = System.Windows.Forms.ImeMode.[On]
    Me.txt22.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.FullHiragana
    Me.txt22.Location = New System.Drawing.Point(428, 566)
    Me.txt22.Name = "txt22"
    Me.txt22.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.HanZenkaku
    Me.txt22.Size = New System.Drawing.Size(266, 22)
    Me.txt22.TabIndex = 40
    '
    'txt21
    '
    Me.txt21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt21.ImeMode = System.Windows.Forms.ImeMode.[On]
    Me.txt21.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.FullHiragana
    Me.txt21.Location = New System.Drawing.Point(428, 539)
    Me.txt21.Name = "txt21"
    Me.txt21.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.HanZenkaku
    Me.txt21.Size = New System.Drawing.Size(266, 22)
    Me.txt21.TabIndex = 37
    '
    'cmb22
    '
    Me.cmb22.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb22.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb22.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb22.FormattingEnabled = True
    Me.cmb22.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb22.Location = New System.Drawing.Point(187, 566)
    Me.cmb22.Name = "cmb22"
    Me.cmb22.Size = New System.Drawing.Size(237, 23)
    Me.cmb22.TabIndex = 39
    '
    'FxLabel9
    '
    Me.FxLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel9.ForeColor = System.Drawing.Color.White
    Me.FxLabel9.ItemHeadline = True
    Me.FxLabel9.Location = New System.Drawing.Point(10, 567)
    Me.FxLabel9.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel9.Name = "FxLabel9"
    Me.FxLabel9.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel9.TabIndex = 53
    Me.FxLabel9.Tag = "title"
    Me.FxLabel9.Text = "連絡先２/TEL"
    Me.FxLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel9.UseMnemonic = False
    '
    'cmb21
    '
    Me.cmb21.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb21.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb21.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb21.FormattingEnabled = True
    Me.cmb21.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb21.Location = New System.Drawing.Point(187, 539)
    Me.cmb21.Name = "cmb21"
    Me.cmb21.Size = New System.Drawing.Size(237, 23)
    Me.cmb21.TabIndex = 35
    '
    'FxLabel8
    '
    Me.FxLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel8.ForeColor = System.Drawing.Color.White
    Me.FxLabel8.ItemHeadline = True
    Me.FxLabel8.Location = New System.Drawing.Point(10, 540)
    Me.FxLabel8.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel8.Name = "FxLabel8"
    Me.FxLabel8.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel8.TabIndex = 51
    Me.FxLabel8.Tag = "title"
    Me.FxLabel8.Text = "連絡先１/TEL"
    Me.FxLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel8.UseMnemonic = False
    '
    'txt20
    '
    Me.txt20.AllowSpace = False
    Me.txt20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt20.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt20.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt20.Location = New System.Drawing.Point(187, 10)
    Me.txt20.Name = "txt20"
    Me.txt20.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt20.Size = New System.Drawing.Size(62, 22)
    Me.txt20.TabIndex = 0
    '
    'cmb20
    '
    Me.cmb20.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb20.FormattingEnabled = True
    Me.cmb20.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb20.Location = New System.Drawing.Point(187, 232)
    Me.cmb20.Name = "cmb20"
    Me.cmb20.Size = New System.Drawing.Size(237, 23)
    Me.cmb20.TabIndex = 19
    '
    'FxLabel6
    '
    Me.FxLabel6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel6.ForeColor = System.Drawing.Color.White
    Me.FxLabel6.ItemHeadline = True
    Me.FxLabel6.Location = New System.Drawing.Point(10, 233)
    Me.FxLabel6.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel6.Name = "FxLabel6"
    Me.FxLabel6.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel6.TabIndex = 47
    Me.FxLabel6.Tag = "title"
    Me.FxLabel6.Text = "会場所在地"
    Me.FxLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel6.UseMnemonic = False
    '
    'cmb07
    '
    Me.cmb07.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb07.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb07.FormattingEnabled = True
    Me.cmb07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb07.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
    Me.cmb07.Location = New System.Drawing.Point(187, 457)
    Me.cmb07.Name = "cmb07"
    Me.cmb07.Size = New System.Drawing.Size(237, 23)
    Me.cmb07.TabIndex = 29
    '
    'FxLabel5
    '
    Me.FxLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.FxLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.FxLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel5.ForeColor = System.Drawing.Color.White
    Me.FxLabel5.ItemHeadline = True
    Me.FxLabel5.Location = New System.Drawing.Point(10, 458)
    Me.FxLabel5.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.FxLabel5.Name = "FxLabel5"
    Me.FxLabel5.Size = New System.Drawing.Size(170, 22)
    Me.FxLabel5.TabIndex = 45
    Me.FxLabel5.Tag = "title"
    Me.FxLabel5.Text = "副記録長４"
    Me.FxLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.FxLabel5.UseMnemonic = False
    '
    'txt14
    '
    Me.txt14.AllowSpace = False
    Me.txt14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt14.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt14.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt14.Location = New System.Drawing.Point(902, 234)
    Me.txt14.Name = "txt14"
    Me.txt14.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt14.Size = New System.Drawing.Size(34, 22)
    Me.txt14.TabIndex = 44
    Me.txt14.TabStop = False
    Me.txt14.Visible = False
    '
    'txt13
    '
    Me.txt13.AllowSpace = False
    Me.txt13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt13.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt13.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt13.Location = New System.Drawing.Point(862, 234)
    Me.txt13.Name = "txt13"
    Me.txt13.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt13.Size = New System.Drawing.Size(34, 22)
    Me.txt13.TabIndex = 43
    Me.txt13.TabStop = False
    Me.txt13.Visible = False
    '
    'FxLabel4
    '
    Me.FxLabel4.AutoSize = True
    Me.FxLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel4.ItemHeadline = True
    Me.FxLabel4.Location = New System.Drawing.Point(616, 208)
    Me.FxLabel4.Name = "FxLabel4"
    Me.FxLabel4.Size = New System.Drawing.Size(23, 15)
    Me.FxLabel4.TabIndex = 42
    Me.FxLabel4.Tag = "title"
    Me.FxLabel4.Text = "回"
    Me.FxLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FxLabel4.UseMnemonic = False
    '
    'FxLabel3
    '
    Me.FxLabel3.AutoSize = True
    Me.FxLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel3.ItemHeadline = True
    Me.FxLabel3.Location = New System.Drawing.Point(549, 180)
    Me.FxLabel3.Name = "FxLabel3"
    Me.FxLabel3.Size = New System.Drawing.Size(39, 15)
    Me.FxLabel3.TabIndex = 41
    Me.FxLabel3.Tag = "title"
    Me.FxLabel3.Text = "打席"
    Me.FxLabel3.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FxLabel3.UseMnemonic = False
    '
    'FxLabel2
    '
    Me.FxLabel2.AutoSize = True
    Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel2.ItemHeadline = True
    Me.FxLabel2.Location = New System.Drawing.Point(435, 207)
    Me.FxLabel2.Name = "FxLabel2"
    Me.FxLabel2.Size = New System.Drawing.Size(55, 15)
    Me.FxLabel2.TabIndex = 40
    Me.FxLabel2.Tag = "title"
    Me.FxLabel2.Text = "基準値"
    Me.FxLabel2.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FxLabel2.UseMnemonic = False
    '
    'FxLabel1
    '
    Me.FxLabel1.AutoSize = True
    Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FxLabel1.ItemHeadline = True
    Me.FxLabel1.Location = New System.Drawing.Point(435, 179)
    Me.FxLabel1.Name = "FxLabel1"
    Me.FxLabel1.Size = New System.Drawing.Size(55, 15)
    Me.FxLabel1.TabIndex = 39
    Me.FxLabel1.Tag = "title"
    Me.FxLabel1.Text = "基準値"
    Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.FxLabel1.UseMnemonic = False
    '
    'lbl20
    '
    Me.lbl20.AutoSize = True
    Me.lbl20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl20.ItemHeadline = True
    Me.lbl20.Location = New System.Drawing.Point(545, 209)
    Me.lbl20.Name = "lbl20"
    Me.lbl20.Size = New System.Drawing.Size(23, 15)
    Me.lbl20.TabIndex = 38
    Me.lbl20.Tag = "title"
    Me.lbl20.Text = "／"
    Me.lbl20.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.lbl20.UseMnemonic = False
    '
    'txt12
    '
    Me.txt12.AllowSpace = False
    Me.txt12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt12.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt12.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt12.Location = New System.Drawing.Point(569, 205)
    Me.txt12.Name = "txt12"
    Me.txt12.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt12.Size = New System.Drawing.Size(34, 22)
    Me.txt12.TabIndex = 18
    '
    'txt11
    '
    Me.txt11.AllowSpace = False
    Me.txt11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt11.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt11.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt11.Location = New System.Drawing.Point(509, 204)
    Me.txt11.Name = "txt11"
    Me.txt11.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt11.Size = New System.Drawing.Size(34, 22)
    Me.txt11.TabIndex = 16
    '
    'txt09
    '
    Me.txt09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt09.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt09.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanNumber
    Me.txt09.Location = New System.Drawing.Point(509, 176)
    Me.txt09.Name = "txt09"
    Me.txt09.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.HanNumberOnly
    Me.txt09.Size = New System.Drawing.Size(34, 22)
    Me.txt09.TabIndex = 12
    '
    'lbl06
    '
    Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl06.ForeColor = System.Drawing.Color.White
    Me.lbl06.ItemHeadline = True
    Me.lbl06.Location = New System.Drawing.Point(10, 204)
    Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl06.Name = "lbl06"
    Me.lbl06.Size = New System.Drawing.Size(170, 22)
    Me.lbl06.TabIndex = 12
    Me.lbl06.Tag = "title"
    Me.lbl06.Text = "規定投球回数"
    Me.lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl06.UseMnemonic = False
    '
    'lbl05
    '
    Me.lbl05.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl05.ForeColor = System.Drawing.Color.White
    Me.lbl05.ItemHeadline = True
    Me.lbl05.Location = New System.Drawing.Point(10, 176)
    Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl05.Name = "lbl05"
    Me.lbl05.Size = New System.Drawing.Size(170, 22)
    Me.lbl05.TabIndex = 9
    Me.lbl05.Tag = "title"
    Me.lbl05.Text = "規定打席数"
    Me.lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl05.UseMnemonic = False
    '
    'lbl04
    '
    Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl04.ForeColor = System.Drawing.Color.White
    Me.lbl04.ItemHeadline = True
    Me.lbl04.Location = New System.Drawing.Point(10, 148)
    Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl04.Name = "lbl04"
    Me.lbl04.Size = New System.Drawing.Size(170, 22)
    Me.lbl04.TabIndex = 6
    Me.lbl04.Tag = "title"
    Me.lbl04.Text = "規定試合数"
    Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl04.UseMnemonic = False
    '
    'txt01
    '
    Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt01.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txt01.Location = New System.Drawing.Point(187, 37)
    Me.txt01.Name = "txt01"
    Me.txt01.Size = New System.Drawing.Size(810, 22)
    Me.txt01.TabIndex = 1
    Me.txt01.Text = "Ｋ（５０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    Me.txt01.Value = "Ｋ（５０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    '
    'lbl01
    '
    Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl01.ForeColor = System.Drawing.Color.White
    Me.lbl01.ItemHeadline = True
    Me.lbl01.Location = New System.Drawing.Point(10, 38)
    Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl01.Name = "lbl01"
    Me.lbl01.Size = New System.Drawing.Size(170, 22)
    Me.lbl01.TabIndex = 0
    Me.lbl01.Tag = "title"
    Me.lbl01.Text = "大会名"
    Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl01.UseMnemonic = False
    '
    'cmb01
    '
    Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb01.FormattingEnabled = True
    Me.cmb01.Location = New System.Drawing.Point(187, 120)
    Me.cmb01.Name = "cmb01"
    Me.cmb01.Size = New System.Drawing.Size(160, 23)
    Me.cmb01.TabIndex = 5
    '
    'lbl02
    '
    Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl02.ForeColor = System.Drawing.Color.White
    Me.lbl02.ItemHeadline = True
    Me.lbl02.Location = New System.Drawing.Point(10, 92)
    Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl02.Name = "lbl02"
    Me.lbl02.Size = New System.Drawing.Size(170, 22)
    Me.lbl02.TabIndex = 2
    Me.lbl02.Tag = "title"
    Me.lbl02.Text = "兼"
    Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl02.UseMnemonic = False
    '
    'lbl03
    '
    Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl03.ForeColor = System.Drawing.Color.White
    Me.lbl03.ItemHeadline = True
    Me.lbl03.Location = New System.Drawing.Point(10, 121)
    Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl03.Name = "lbl03"
    Me.lbl03.Size = New System.Drawing.Size(170, 22)
    Me.lbl03.TabIndex = 4
    Me.lbl03.Tag = "title"
    Me.lbl03.Text = "試合形式"
    Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl03.UseMnemonic = False
    '
    'lbl18
    '
    Me.lbl18.AutoSize = True
    Me.lbl18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl18.ItemHeadline = True
    Me.lbl18.Location = New System.Drawing.Point(227, 520)
    Me.lbl18.Name = "lbl18"
    Me.lbl18.Size = New System.Drawing.Size(55, 15)
    Me.lbl18.TabIndex = 32
    Me.lbl18.Tag = "title"
    Me.lbl18.Text = "回から"
    Me.lbl18.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.lbl18.UseMnemonic = False
    '
    'txt02
    '
    Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txt02.Location = New System.Drawing.Point(187, 92)
    Me.txt02.Name = "txt02"
    Me.txt02.Size = New System.Drawing.Size(810, 22)
    Me.txt02.TabIndex = 3
    Me.txt02.Text = "Ｋ（５０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    Me.txt02.Value = "Ｋ（５０）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"
    '
    'cmb06
    '
    Me.cmb06.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb06.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb06.FormattingEnabled = True
    Me.cmb06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb06.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
    Me.cmb06.Location = New System.Drawing.Point(187, 430)
    Me.cmb06.Name = "cmb06"
    Me.cmb06.Size = New System.Drawing.Size(237, 23)
    Me.cmb06.TabIndex = 28
    '
    'cmb05
    '
    Me.cmb05.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb05.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb05.FormattingEnabled = True
    Me.cmb05.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb05.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
    Me.cmb05.Location = New System.Drawing.Point(187, 401)
    Me.cmb05.Name = "cmb05"
    Me.cmb05.Size = New System.Drawing.Size(237, 23)
    Me.cmb05.TabIndex = 27
    '
    'cmb04
    '
    Me.cmb04.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb04.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb04.FormattingEnabled = True
    Me.cmb04.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb04.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
    Me.cmb04.Location = New System.Drawing.Point(187, 372)
    Me.cmb04.Name = "cmb04"
    Me.cmb04.Size = New System.Drawing.Size(237, 23)
    Me.cmb04.TabIndex = 25
    '
    'lbl15
    '
    Me.lbl15.AutoSize = True
    Me.lbl15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl15.ItemHeadline = True
    Me.lbl15.Location = New System.Drawing.Point(227, 155)
    Me.lbl15.Name = "lbl15"
    Me.lbl15.Size = New System.Drawing.Size(39, 15)
    Me.lbl15.TabIndex = 8
    Me.lbl15.Tag = "title"
    Me.lbl15.Text = "試合"
    Me.lbl15.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.lbl15.UseMnemonic = False
    '
    'cmb03
    '
    Me.cmb03.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb03.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb03.FormattingEnabled = True
    Me.cmb03.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb03.Items.AddRange(New Object() {"Ｋ（２０）－－－－－－－－－－－－－－Ｋ"})
    Me.cmb03.Location = New System.Drawing.Point(187, 343)
    Me.cmb03.Name = "cmb03"
    Me.cmb03.Size = New System.Drawing.Size(237, 23)
    Me.cmb03.TabIndex = 23
    '
    'lbl16
    '
    Me.lbl16.AutoSize = True
    Me.lbl16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl16.ItemHeadline = True
    Me.lbl16.Location = New System.Drawing.Point(227, 183)
    Me.lbl16.Name = "lbl16"
    Me.lbl16.Size = New System.Drawing.Size(39, 15)
    Me.lbl16.TabIndex = 11
    Me.lbl16.Tag = "title"
    Me.lbl16.Text = "打席"
    Me.lbl16.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.lbl16.UseMnemonic = False
    '
    'cmb02
    '
    Me.cmb02.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
    Me.cmb02.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
    Me.cmb02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.cmb02.FormattingEnabled = True
    Me.cmb02.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.cmb02.Items.AddRange(New Object() {"Ｋ（４８）－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－－Ｋ"})
    Me.cmb02.Location = New System.Drawing.Point(187, 286)
    Me.cmb02.Name = "cmb02"
    Me.cmb02.Size = New System.Drawing.Size(507, 23)
    Me.cmb02.TabIndex = 20
    '
    'lbl17
    '
    Me.lbl17.AutoSize = True
    Me.lbl17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl17.ItemHeadline = True
    Me.lbl17.Location = New System.Drawing.Point(227, 211)
    Me.lbl17.Name = "lbl17"
    Me.lbl17.Size = New System.Drawing.Size(23, 15)
    Me.lbl17.TabIndex = 14
    Me.lbl17.Tag = "title"
    Me.lbl17.Text = "回"
    Me.lbl17.TextAlign = System.Drawing.ContentAlignment.TopCenter
    Me.lbl17.UseMnemonic = False
    '
    'txt08
    '
    Me.txt08.AllowSpace = False
    Me.txt08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt08.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt08.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt08.Location = New System.Drawing.Point(187, 513)
    Me.txt08.Name = "txt08"
    Me.txt08.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt08.Size = New System.Drawing.Size(34, 22)
    Me.txt08.TabIndex = 32
    '
    'lbl07
    '
    Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl07.ForeColor = System.Drawing.Color.White
    Me.lbl07.ItemHeadline = True
    Me.lbl07.Location = New System.Drawing.Point(10, 287)
    Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl07.Name = "lbl07"
    Me.lbl07.Size = New System.Drawing.Size(170, 22)
    Me.lbl07.TabIndex = 16
    Me.lbl07.Tag = "title"
    Me.lbl07.Text = "メイン会場"
    Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl07.UseMnemonic = False
    '
    'txt07
    '
    Me.txt07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt07.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txt07.Location = New System.Drawing.Point(187, 485)
    Me.txt07.Name = "txt07"
    Me.txt07.Size = New System.Drawing.Size(324, 22)
    Me.txt07.TabIndex = 31
    Me.txt07.Text = "Ｋ（１８）－－－－－－－－－－－－Ｋ"
    Me.txt07.Value = "Ｋ（１８）－－－－－－－－－－－－Ｋ"
    '
    'lbl08
    '
    Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl08.ForeColor = System.Drawing.Color.White
    Me.lbl08.ItemHeadline = True
    Me.lbl08.Location = New System.Drawing.Point(10, 315)
    Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl08.Name = "lbl08"
    Me.lbl08.Size = New System.Drawing.Size(170, 22)
    Me.lbl08.TabIndex = 18
    Me.lbl08.Tag = "title"
    Me.lbl08.Text = "委員会名"
    Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl08.UseMnemonic = False
    '
    'txt06
    '
    Me.txt06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt06.ImeMode = System.Windows.Forms.ImeMode.Hiragana
    Me.txt06.Location = New System.Drawing.Point(187, 315)
    Me.txt06.Name = "txt06"
    Me.txt06.Size = New System.Drawing.Size(418, 22)
    Me.txt06.TabIndex = 21
    Me.txt06.Text = "Ｋ（２４）－－－－－－－－－－－－－－－－－－Ｋ"
    Me.txt06.Value = "Ｋ（２４）－－－－－－－－－－－－－－－－－－Ｋ"
    '
    'lbl09
    '
    Me.lbl09.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl09.ForeColor = System.Drawing.Color.White
    Me.lbl09.ItemHeadline = True
    Me.lbl09.Location = New System.Drawing.Point(10, 344)
    Me.lbl09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl09.Name = "lbl09"
    Me.lbl09.Size = New System.Drawing.Size(170, 22)
    Me.lbl09.TabIndex = 20
    Me.lbl09.Tag = "title"
    Me.lbl09.Text = "記録長"
    Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl09.UseMnemonic = False
    '
    'txt05
    '
    Me.txt05.AllowSpace = False
    Me.txt05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt05.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt05.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt05.Location = New System.Drawing.Point(187, 204)
    Me.txt05.Name = "txt05"
    Me.txt05.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt05.Size = New System.Drawing.Size(34, 22)
    Me.txt05.TabIndex = 14
    '
    'btn01
    '
    Me.btn01.Location = New System.Drawing.Point(852, 183)
    Me.btn01.Name = "btn01"
    Me.btn01.Size = New System.Drawing.Size(123, 36)
    Me.btn01.TabIndex = 15
    Me.btn01.TabStop = False
    Me.btn01.Text = "旧規定投球イニングの数値に変更"
    Me.btn01.UseVisualStyleBackColor = True
    Me.btn01.Visible = False
    '
    'txt04
    '
    Me.txt04.AllowSpace = False
    Me.txt04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt04.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt04.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt04.Location = New System.Drawing.Point(187, 176)
    Me.txt04.Name = "txt04"
    Me.txt04.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt04.Size = New System.Drawing.Size(34, 22)
    Me.txt04.TabIndex = 10
    '
    'lbl10
    '
    Me.lbl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl10.ForeColor = System.Drawing.Color.White
    Me.lbl10.ItemHeadline = True
    Me.lbl10.Location = New System.Drawing.Point(10, 373)
    Me.lbl10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl10.Name = "lbl10"
    Me.lbl10.Size = New System.Drawing.Size(170, 22)
    Me.lbl10.TabIndex = 22
    Me.lbl10.Tag = "title"
    Me.lbl10.Text = "副記録長１"
    Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl10.UseMnemonic = False
    '
    'txt03
    '
    Me.txt03.AllowSpace = False
    Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.txt03.ImeMode = System.Windows.Forms.ImeMode.Disable
    Me.txt03.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
    Me.txt03.Location = New System.Drawing.Point(187, 148)
    Me.txt03.Name = "txt03"
    Me.txt03.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.NoCheck
    Me.txt03.Size = New System.Drawing.Size(34, 22)
    Me.txt03.TabIndex = 7
    '
    'lbl11
    '
    Me.lbl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl11.ForeColor = System.Drawing.Color.White
    Me.lbl11.ItemHeadline = True
    Me.lbl11.Location = New System.Drawing.Point(10, 402)
    Me.lbl11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl11.Name = "lbl11"
    Me.lbl11.Size = New System.Drawing.Size(170, 22)
    Me.lbl11.TabIndex = 24
    Me.lbl11.Tag = "title"
    Me.lbl11.Text = "副記録長２"
    Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl11.UseMnemonic = False
    '
    'lbl14
    '
    Me.lbl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl14.ForeColor = System.Drawing.Color.White
    Me.lbl14.ItemHeadline = True
    Me.lbl14.Location = New System.Drawing.Point(10, 513)
    Me.lbl14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl14.Name = "lbl14"
    Me.lbl14.Size = New System.Drawing.Size(170, 22)
    Me.lbl14.TabIndex = 30
    Me.lbl14.Tag = "title"
    Me.lbl14.Text = "タイブレーク"
    Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl14.UseMnemonic = False
    '
    'lbl12
    '
    Me.lbl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl12.ForeColor = System.Drawing.Color.White
    Me.lbl12.ItemHeadline = True
    Me.lbl12.Location = New System.Drawing.Point(10, 431)
    Me.lbl12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl12.Name = "lbl12"
    Me.lbl12.Size = New System.Drawing.Size(170, 22)
    Me.lbl12.TabIndex = 26
    Me.lbl12.Tag = "title"
    Me.lbl12.Text = "副記録長３"
    Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl12.UseMnemonic = False
    '
    'lbl13
    '
    Me.lbl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
    Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.lbl13.ForeColor = System.Drawing.Color.White
    Me.lbl13.ItemHeadline = True
    Me.lbl13.Location = New System.Drawing.Point(10, 485)
    Me.lbl13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
    Me.lbl13.Name = "lbl13"
    Me.lbl13.Size = New System.Drawing.Size(170, 22)
    Me.lbl13.TabIndex = 28
    Me.lbl13.Tag = "title"
    Me.lbl13.Text = "大会期間"
    Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    Me.lbl13.UseMnemonic = False
    '
    'pnl03
    '
    Me.pnl03.Controls.Add(Me.pnl04)
    Me.pnl03.Location = New System.Drawing.Point(9, 637)
    Me.pnl03.Name = "pnl03"
    Me.pnl03.Size = New System.Drawing.Size(1075, 32)
    Me.pnl03.TabIndex = 1
    '
    'pnl04
    '
    Me.pnl04.Controls.Add(Me.btnAdd)
    Me.pnl04.Controls.Add(Me.btnModify)
    Me.pnl04.Controls.Add(Me.btnClose)
    Me.pnl04.Dock = System.Windows.Forms.DockStyle.Right
    Me.pnl04.Location = New System.Drawing.Point(829, 0)
    Me.pnl04.Name = "pnl04"
    Me.pnl04.Size = New System.Drawing.Size(246, 32)
    Me.pnl04.TabIndex = 0
    '
    'btnAdd
    '
    Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnAdd.Location = New System.Drawing.Point(6, 5)
    Me.btnAdd.Name = "btnAdd"
    Me.btnAdd.Size = New System.Drawing.Size(75, 23)
    Me.btnAdd.TabIndex = 0
    Me.btnAdd.Text = "登録(F9)"
    Me.btnAdd.UseVisualStyleBackColor = True
    '
    'btnModify
    '
    Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnModify.Location = New System.Drawing.Point(87, 5)
    Me.btnModify.Name = "btnModify"
    Me.btnModify.Size = New System.Drawing.Size(75, 23)
    Me.btnModify.TabIndex = 1
    Me.btnModify.Text = "更新(F10)"
    Me.btnModify.UseVisualStyleBackColor = True
    '
    'btnClose
    '
    Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.btnClose.Location = New System.Drawing.Point(168, 5)
    Me.btnClose.Name = "btnClose"
    Me.btnClose.Size = New System.Drawing.Size(75, 23)
    Me.btnClose.TabIndex = 2
    Me.btnClose.Text = "終了(F12)"
    Me.btnClose.UseVisualStyleBackColor = True
    '
    'FxBodyControl1
    '
    FxBodyControl1.Target = Me.pnl01
    Me.Body.Controls.Add(FxBodyControl1)
    Me.Body.DefaultFocus = Me.txt20
    '
    'SBE001
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.Bodys.Add(Me.Body)
    Me.ClientSize = New System.Drawing.Size(1100, 722)
    Me.Controls.Add(Me.pnl01)
    Me.Name = "SBE001"
    Me.Text = "Form2"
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
    Me.pnl04.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

  End Sub
End Class
