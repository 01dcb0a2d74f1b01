Partial Class SBE020
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'Battinggrp
        '
        Me.Battinggrp.TabIndex = 3
        Me.Battinggrp.TabStop = False
        '
        'rdoBattingTyp4
        '
        Me.rdoBattingTyp4.AutoSize = True
        Me.rdoBattingTyp4.DefaultValue = "0"
        Me.rdoBattingTyp4.Location = New System.Drawing.Point(243, 17)
        Me.rdoBattingTyp4.Name = "rdoBattingTyp4"
        Me.rdoBattingTyp4.Size = New System.Drawing.Size(47, 16)
        Me.rdoBattingTyp4.TabIndex = 10
        Me.rdoBattingTyp4.Text = "失策"
        Me.rdoBattingTyp4.UseVisualStyleBackColor = True
        '
        'rdoBattingTyp3
        '
        Me.rdoBattingTyp3.AutoSize = True
        Me.rdoBattingTyp3.DefaultValue = "0"
        Me.rdoBattingTyp3.Location = New System.Drawing.Point(157, 17)
        Me.rdoBattingTyp3.Name = "rdoBattingTyp3"
        Me.rdoBattingTyp3.Size = New System.Drawing.Size(54, 16)
        Me.rdoBattingTyp3.TabIndex = 9
        Me.rdoBattingTyp3.Text = "その他"
        Me.rdoBattingTyp3.UseVisualStyleBackColor = True
        '
        'rdoBattingTyp2
        '
        Me.rdoBattingTyp2.AutoSize = True
        Me.rdoBattingTyp2.DefaultValue = "0"
        Me.rdoBattingTyp2.Location = New System.Drawing.Point(82, 17)
        Me.rdoBattingTyp2.Name = "rdoBattingTyp2"
        Me.rdoBattingTyp2.Size = New System.Drawing.Size(46, 16)
        Me.rdoBattingTyp2.TabIndex = 8
        Me.rdoBattingTyp2.Text = "ヒット"
        Me.rdoBattingTyp2.UseVisualStyleBackColor = True
        '
        'rdoBattingTyp1
        '
        Me.rdoBattingTyp1.AutoSize = True
        Me.rdoBattingTyp1.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.rdoBattingTyp1.DefaultValue = "0"
        Me.rdoBattingTyp1.Location = New System.Drawing.Point(6, 17)
        Me.rdoBattingTyp1.Name = "rdoBattingTyp1"
        Me.rdoBattingTyp1.Size = New System.Drawing.Size(49, 16)
        Me.rdoBattingTyp1.TabIndex = 7
        Me.rdoBattingTyp1.Text = "アウト"
        Me.rdoBattingTyp1.UseVisualStyleBackColor = False
        '
        'rdo02
        '
        Me.rdo02.AutoSize = True
        Me.rdo02.DefaultValue = "0"
        Me.rdo02.Location = New System.Drawing.Point(536, 20)
        Me.rdo02.Name = "rdo02"
        Me.rdo02.Size = New System.Drawing.Size(114, 16)
        Me.rdo02.TabIndex = 1
        Me.rdo02.TabStop = True
        Me.rdo02.Text = "Hiballデータの読込"
        Me.rdo02.UseVisualStyleBackColor = True
        Me.rdo02.Visible = False
        '
        'FxLabel23
        '
        Me.FxLabel23.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel23.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel23.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel23.ForeColor = System.Drawing.Color.White
        Me.FxLabel23.ItemHeadline = True
        Me.FxLabel23.Location = New System.Drawing.Point(159, 15)
        Me.FxLabel23.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel23.Name = "FxLabel23"
        Me.FxLabel23.Size = New System.Drawing.Size(57, 22)
        Me.FxLabel23.TabIndex = 86
        Me.FxLabel23.Tag = "title"
        Me.FxLabel23.Text = "打席"
        Me.FxLabel23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel23.UseMnemonic = False
        '
        'cmbInning2
        '
        Me.cmbInning2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbInning2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbInning2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbInning2.FormattingEnabled = True
        Me.cmbInning2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbInning2.Location = New System.Drawing.Point(92, 15)
        Me.cmbInning2.Name = "cmbInning2"
        Me.cmbInning2.Size = New System.Drawing.Size(40, 23)
        Me.cmbInning2.TabIndex = 1
        '
        'FxLabel5
        '
        Me.FxLabel5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel5.ForeColor = System.Drawing.Color.White
        Me.FxLabel5.ItemHeadline = True
        Me.FxLabel5.Location = New System.Drawing.Point(3, 15)
        Me.FxLabel5.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel5.Name = "FxLabel5"
        Me.FxLabel5.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel5.TabIndex = 84
        Me.FxLabel5.Tag = "title"
        Me.FxLabel5.Text = "イニング"
        Me.FxLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel5.UseMnemonic = False
        '
        'FxLabel4
        '
        Me.FxLabel4.AutoSize = True
        Me.FxLabel4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel4.ItemHeadline = True
        Me.FxLabel4.Location = New System.Drawing.Point(260, 19)
        Me.FxLabel4.Name = "FxLabel4"
        Me.FxLabel4.Size = New System.Drawing.Size(39, 15)
        Me.FxLabel4.TabIndex = 83
        Me.FxLabel4.Tag = "title"
        Me.FxLabel4.Text = "人目"
        Me.FxLabel4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel4.UseMnemonic = False
        '
        'cmbBatter2
        '
        Me.cmbBatter2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbBatter2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbBatter2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbBatter2.FormattingEnabled = True
        Me.cmbBatter2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbBatter2.Location = New System.Drawing.Point(220, 14)
        Me.cmbBatter2.Name = "cmbBatter2"
        Me.cmbBatter2.Size = New System.Drawing.Size(40, 23)
        Me.cmbBatter2.TabIndex = 2
        '
        'lbl16
        '
        Me.lbl16.AutoSize = True
        Me.lbl16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16.ItemHeadline = True
        Me.lbl16.Location = New System.Drawing.Point(132, 19)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(23, 15)
        Me.lbl16.TabIndex = 81
        Me.lbl16.Tag = "title"
        Me.lbl16.Text = "回"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.lbl16.UseMnemonic = False
        '
        'btnBatterClear
        '
        Me.btnBatterClear.Location = New System.Drawing.Point(100, 147)
        Me.btnBatterClear.Name = "btnBatterClear"
        Me.btnBatterClear.Size = New System.Drawing.Size(86, 24)
        Me.btnBatterClear.TabIndex = 11
        Me.btnBatterClear.Text = "選択解除"
        Me.btnBatterClear.UseVisualStyleBackColor = True
        '
        'FxLabel20
        '
        Me.FxLabel20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel20.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel20.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel20.ForeColor = System.Drawing.Color.White
        Me.FxLabel20.ItemHeadline = True
        Me.FxLabel20.Location = New System.Drawing.Point(3, 89)
        Me.FxLabel20.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel20.Name = "FxLabel20"
        Me.FxLabel20.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel20.TabIndex = 76
        Me.FxLabel20.Tag = "title"
        Me.FxLabel20.Text = "成績"
        Me.FxLabel20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel20.UseMnemonic = False
        '
        'FxLabel19
        '
        Me.FxLabel19.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel19.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel19.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel19.ForeColor = System.Drawing.Color.White
        Me.FxLabel19.ItemHeadline = True
        Me.FxLabel19.Location = New System.Drawing.Point(3, 119)
        Me.FxLabel19.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel19.Name = "FxLabel19"
        Me.FxLabel19.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel19.TabIndex = 66
        Me.FxLabel19.Tag = "title"
        Me.FxLabel19.Text = "打点"
        Me.FxLabel19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel19.UseMnemonic = False
        '
        'cmbScore
        '
        Me.cmbScore.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbScore.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbScore.FormattingEnabled = True
        Me.cmbScore.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbScore.Location = New System.Drawing.Point(95, 119)
        Me.cmbScore.Name = "cmbScore"
        Me.cmbScore.Size = New System.Drawing.Size(35, 23)
        Me.cmbScore.TabIndex = 9
        '
        'cmbResult2
        '
        Me.cmbResult2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbResult2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbResult2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbResult2.FormattingEnabled = True
        Me.cmbResult2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbResult2.Location = New System.Drawing.Point(145, 89)
        Me.cmbResult2.Name = "cmbResult2"
        Me.cmbResult2.Size = New System.Drawing.Size(111, 23)
        Me.cmbResult2.TabIndex = 8
        '
        'cmbResult1
        '
        Me.cmbResult1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbResult1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbResult1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbResult1.FormattingEnabled = True
        Me.cmbResult1.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbResult1.Location = New System.Drawing.Point(95, 89)
        Me.cmbResult1.Name = "cmbResult1"
        Me.cmbResult1.Size = New System.Drawing.Size(35, 23)
        Me.cmbResult1.TabIndex = 7
        '
        'btnBatterRecord
        '
        Me.btnBatterRecord.Location = New System.Drawing.Point(2, 147)
        Me.btnBatterRecord.Name = "btnBatterRecord"
        Me.btnBatterRecord.Size = New System.Drawing.Size(86, 24)
        Me.btnBatterRecord.TabIndex = 10
        Me.btnBatterRecord.Text = "打者成績更新"
        Me.btnBatterRecord.UseVisualStyleBackColor = True
        '
        'FxRadioButton5
        '
        Me.FxRadioButton5.AutoSize = True
        Me.FxRadioButton5.DefaultValue = "0"
        Me.FxRadioButton5.Location = New System.Drawing.Point(536, 20)
        Me.FxRadioButton5.Name = "FxRadioButton5"
        Me.FxRadioButton5.Size = New System.Drawing.Size(114, 16)
        Me.FxRadioButton5.TabIndex = 1
        Me.FxRadioButton5.TabStop = True
        Me.FxRadioButton5.Text = "Hiballデータの読込"
        Me.FxRadioButton5.UseVisualStyleBackColor = True
        Me.FxRadioButton5.Visible = False
        '
        'GrpPitcherRecord
        '
        Me.GrpPitcherRecord.Controls.Add(Me.btnPull4)
        Me.GrpPitcherRecord.Controls.Add(Me.btnAdd4)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel18)
        Me.GrpPitcherRecord.Controls.Add(Me.txtWild)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel29)
        Me.GrpPitcherRecord.Controls.Add(Me.txtPitcherNUM)
        Me.GrpPitcherRecord.Controls.Add(Me.btnPitcherSearch)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel28)
        Me.GrpPitcherRecord.Controls.Add(Me.txtPitcherNM)
        Me.GrpPitcherRecord.Controls.Add(Me.CMB_PircherOrder)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel27)
        Me.GrpPitcherRecord.Controls.Add(Me.btnPull3)
        Me.GrpPitcherRecord.Controls.Add(Me.btnAdd3)
        Me.GrpPitcherRecord.Controls.Add(Me.btnPull2)
        Me.GrpPitcherRecord.Controls.Add(Me.btnAdd2)
        Me.GrpPitcherRecord.Controls.Add(Me.btnPull1)
        Me.GrpPitcherRecord.Controls.Add(Me.btnAdd1)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel17)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel16)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel15)
        Me.GrpPitcherRecord.Controls.Add(Me.txtBork)
        Me.GrpPitcherRecord.Controls.Add(Me.txtSelfGoal)
        Me.GrpPitcherRecord.Controls.Add(Me.txtGoal)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel14)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel13)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel12)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel8)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel9)
        Me.GrpPitcherRecord.Controls.Add(Me.cmbPInning3)
        Me.GrpPitcherRecord.Controls.Add(Me.FxLabel10)
        Me.GrpPitcherRecord.Controls.Add(Me.cmbPInning2)
        Me.GrpPitcherRecord.Controls.Add(Me.btnPitcherRecord)
        Me.GrpPitcherRecord.Location = New System.Drawing.Point(2, 0)
        Me.GrpPitcherRecord.Name = "GrpPitcherRecord"
        Me.GrpPitcherRecord.Size = New System.Drawing.Size(322, 255)
        Me.GrpPitcherRecord.TabIndex = 3
        Me.GrpPitcherRecord.TabStop = False
        Me.GrpPitcherRecord.Text = "投手成績"
        '
        'btnPull4
        '
        Me.btnPull4.Location = New System.Drawing.Point(252, 204)
        Me.btnPull4.Name = "btnPull4"
        Me.btnPull4.Size = New System.Drawing.Size(30, 24)
        Me.btnPull4.TabIndex = 13
        Me.btnPull4.Text = "-"
        Me.btnPull4.UseVisualStyleBackColor = True
        '
        'btnAdd4
        '
        Me.btnAdd4.Location = New System.Drawing.Point(207, 204)
        Me.btnAdd4.Name = "btnAdd4"
        Me.btnAdd4.Size = New System.Drawing.Size(30, 24)
        Me.btnAdd4.TabIndex = 12
        Me.btnAdd4.Text = "+"
        Me.btnAdd4.UseVisualStyleBackColor = True
        '
        'FxLabel18
        '
        Me.FxLabel18.AutoSize = True
        Me.FxLabel18.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel18.ItemHeadline = True
        Me.FxLabel18.Location = New System.Drawing.Point(171, 210)
        Me.FxLabel18.Name = "FxLabel18"
        Me.FxLabel18.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel18.TabIndex = 111
        Me.FxLabel18.Tag = "title"
        Me.FxLabel18.Text = "球"
        Me.FxLabel18.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel18.UseMnemonic = False
        '
        'txtWild
        '
        Me.txtWild.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtWild.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtWild.Location = New System.Drawing.Point(95, 205)
        Me.txtWild.Name = "txtWild"
        Me.txtWild.ReadOnly = True
        Me.txtWild.Size = New System.Drawing.Size(63, 22)
        Me.txtWild.TabIndex = 110
        Me.txtWild.TabStop = False
        Me.txtWild.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FxLabel29
        '
        Me.FxLabel29.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel29.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel29.ForeColor = System.Drawing.Color.White
        Me.FxLabel29.ItemHeadline = True
        Me.FxLabel29.Location = New System.Drawing.Point(3, 203)
        Me.FxLabel29.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel29.Name = "FxLabel29"
        Me.FxLabel29.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel29.TabIndex = 109
        Me.FxLabel29.Tag = "title"
        Me.FxLabel29.Text = "暴投"
        Me.FxLabel29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel29.UseMnemonic = False
        '
        'txtPitcherNUM
        '
        Me.txtPitcherNUM.AllowSpace = False
        Me.txtPitcherNUM.BackColor = System.Drawing.Color.White
        Me.txtPitcherNUM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPitcherNUM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPitcherNUM.InputMode = CType(8, NC.Fx.Windows.Forms.EditControl.InputModeArgs)
        Me.txtPitcherNUM.Location = New System.Drawing.Point(95, 17)
        Me.txtPitcherNUM.Name = "txtPitcherNUM"
        Me.txtPitcherNUM.PermitType = CType(1048833, NC.Fx.Windows.Forms.EditControl.PermitTypeArgs)
        Me.txtPitcherNUM.Size = New System.Drawing.Size(49, 22)
        Me.txtPitcherNUM.TabIndex = 1
        '
        'btnPitcherSearch
        '
        Me.btnPitcherSearch.Location = New System.Drawing.Point(95, 42)
        Me.btnPitcherSearch.Name = "btnPitcherSearch"
        Me.btnPitcherSearch.Size = New System.Drawing.Size(49, 22)
        Me.btnPitcherSearch.TabIndex = 2
        Me.btnPitcherSearch.Text = "検索"
        Me.btnPitcherSearch.UseVisualStyleBackColor = True
        '
        'FxLabel28
        '
        Me.FxLabel28.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel28.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel28.ForeColor = System.Drawing.Color.White
        Me.FxLabel28.ItemHeadline = True
        Me.FxLabel28.Location = New System.Drawing.Point(3, 68)
        Me.FxLabel28.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel28.Name = "FxLabel28"
        Me.FxLabel28.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel28.TabIndex = 106
        Me.FxLabel28.Tag = "title"
        Me.FxLabel28.Text = "登板順"
        Me.FxLabel28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel28.UseMnemonic = False
        '
        'txtPitcherNM
        '
        Me.txtPitcherNM.Enabled = False
        Me.txtPitcherNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPitcherNM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPitcherNM.Location = New System.Drawing.Point(151, 17)
        Me.txtPitcherNM.Name = "txtPitcherNM"
        Me.txtPitcherNM.ReadOnly = True
        Me.txtPitcherNM.Size = New System.Drawing.Size(146, 22)
        Me.txtPitcherNM.TabIndex = 105
        Me.txtPitcherNM.TabStop = False
        '
        'CMB_PircherOrder
        '
        Me.CMB_PircherOrder.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.CMB_PircherOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMB_PircherOrder.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CMB_PircherOrder.FormattingEnabled = True
        Me.CMB_PircherOrder.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.CMB_PircherOrder.Location = New System.Drawing.Point(95, 68)
        Me.CMB_PircherOrder.Name = "CMB_PircherOrder"
        Me.CMB_PircherOrder.Size = New System.Drawing.Size(49, 23)
        Me.CMB_PircherOrder.TabIndex = 3
        '
        'FxLabel27
        '
        Me.FxLabel27.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel27.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel27.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel27.ForeColor = System.Drawing.Color.White
        Me.FxLabel27.ItemHeadline = True
        Me.FxLabel27.Location = New System.Drawing.Point(3, 17)
        Me.FxLabel27.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel27.Name = "FxLabel27"
        Me.FxLabel27.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel27.TabIndex = 103
        Me.FxLabel27.Tag = "title"
        Me.FxLabel27.Text = "背番号"
        Me.FxLabel27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel27.UseMnemonic = False
        '
        'btnPull3
        '
        Me.btnPull3.Location = New System.Drawing.Point(252, 175)
        Me.btnPull3.Name = "btnPull3"
        Me.btnPull3.Size = New System.Drawing.Size(30, 24)
        Me.btnPull3.TabIndex = 11
        Me.btnPull3.Text = "-"
        Me.btnPull3.UseVisualStyleBackColor = True
        '
        'btnAdd3
        '
        Me.btnAdd3.Location = New System.Drawing.Point(207, 175)
        Me.btnAdd3.Name = "btnAdd3"
        Me.btnAdd3.Size = New System.Drawing.Size(30, 24)
        Me.btnAdd3.TabIndex = 10
        Me.btnAdd3.Text = "+"
        Me.btnAdd3.UseVisualStyleBackColor = True
        '
        'btnPull2
        '
        Me.btnPull2.Location = New System.Drawing.Point(252, 147)
        Me.btnPull2.Name = "btnPull2"
        Me.btnPull2.Size = New System.Drawing.Size(30, 24)
        Me.btnPull2.TabIndex = 9
        Me.btnPull2.Text = "-"
        Me.btnPull2.UseVisualStyleBackColor = True
        '
        'btnAdd2
        '
        Me.btnAdd2.Location = New System.Drawing.Point(207, 147)
        Me.btnAdd2.Name = "btnAdd2"
        Me.btnAdd2.Size = New System.Drawing.Size(30, 24)
        Me.btnAdd2.TabIndex = 8
        Me.btnAdd2.Text = "+"
        Me.btnAdd2.UseVisualStyleBackColor = True
        '
        'btnPull1
        '
        Me.btnPull1.Location = New System.Drawing.Point(252, 121)
        Me.btnPull1.Name = "btnPull1"
        Me.btnPull1.Size = New System.Drawing.Size(30, 24)
        Me.btnPull1.TabIndex = 7
        Me.btnPull1.Text = "-"
        Me.btnPull1.UseVisualStyleBackColor = True
        '
        'btnAdd1
        '
        Me.btnAdd1.Location = New System.Drawing.Point(207, 121)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.Size = New System.Drawing.Size(30, 24)
        Me.btnAdd1.TabIndex = 6
        Me.btnAdd1.Text = "+"
        Me.btnAdd1.UseVisualStyleBackColor = True
        '
        'FxLabel17
        '
        Me.FxLabel17.AutoSize = True
        Me.FxLabel17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel17.ItemHeadline = True
        Me.FxLabel17.Location = New System.Drawing.Point(172, 180)
        Me.FxLabel17.Name = "FxLabel17"
        Me.FxLabel17.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel17.TabIndex = 96
        Me.FxLabel17.Tag = "title"
        Me.FxLabel17.Text = "球"
        Me.FxLabel17.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel17.UseMnemonic = False
        '
        'FxLabel16
        '
        Me.FxLabel16.AutoSize = True
        Me.FxLabel16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel16.ItemHeadline = True
        Me.FxLabel16.Location = New System.Drawing.Point(172, 152)
        Me.FxLabel16.Name = "FxLabel16"
        Me.FxLabel16.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel16.TabIndex = 95
        Me.FxLabel16.Tag = "title"
        Me.FxLabel16.Text = "点"
        Me.FxLabel16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel16.UseMnemonic = False
        '
        'FxLabel15
        '
        Me.FxLabel15.AutoSize = True
        Me.FxLabel15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel15.ItemHeadline = True
        Me.FxLabel15.Location = New System.Drawing.Point(172, 125)
        Me.FxLabel15.Name = "FxLabel15"
        Me.FxLabel15.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel15.TabIndex = 94
        Me.FxLabel15.Tag = "title"
        Me.FxLabel15.Text = "点"
        Me.FxLabel15.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel15.UseMnemonic = False
        '
        'txtBork
        '
        Me.txtBork.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBork.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtBork.Location = New System.Drawing.Point(95, 177)
        Me.txtBork.Name = "txtBork"
        Me.txtBork.ReadOnly = True
        Me.txtBork.Size = New System.Drawing.Size(63, 22)
        Me.txtBork.TabIndex = 93
        Me.txtBork.TabStop = False
        Me.txtBork.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSelfGoal
        '
        Me.txtSelfGoal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSelfGoal.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtSelfGoal.Location = New System.Drawing.Point(95, 151)
        Me.txtSelfGoal.Name = "txtSelfGoal"
        Me.txtSelfGoal.ReadOnly = True
        Me.txtSelfGoal.Size = New System.Drawing.Size(64, 22)
        Me.txtSelfGoal.TabIndex = 92
        Me.txtSelfGoal.TabStop = False
        Me.txtSelfGoal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtGoal
        '
        Me.txtGoal.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGoal.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtGoal.Location = New System.Drawing.Point(95, 123)
        Me.txtGoal.Name = "txtGoal"
        Me.txtGoal.ReadOnly = True
        Me.txtGoal.Size = New System.Drawing.Size(64, 22)
        Me.txtGoal.TabIndex = 91
        Me.txtGoal.TabStop = False
        Me.txtGoal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'FxLabel14
        '
        Me.FxLabel14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel14.ForeColor = System.Drawing.Color.White
        Me.FxLabel14.ItemHeadline = True
        Me.FxLabel14.Location = New System.Drawing.Point(3, 176)
        Me.FxLabel14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel14.Name = "FxLabel14"
        Me.FxLabel14.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel14.TabIndex = 90
        Me.FxLabel14.Tag = "title"
        Me.FxLabel14.Text = "不正投球"
        Me.FxLabel14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel14.UseMnemonic = False
        '
        'FxLabel13
        '
        Me.FxLabel13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel13.ForeColor = System.Drawing.Color.White
        Me.FxLabel13.ItemHeadline = True
        Me.FxLabel13.Location = New System.Drawing.Point(4, 149)
        Me.FxLabel13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel13.Name = "FxLabel13"
        Me.FxLabel13.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel13.TabIndex = 89
        Me.FxLabel13.Tag = "title"
        Me.FxLabel13.Text = "自責点"
        Me.FxLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel13.UseMnemonic = False
        '
        'FxLabel12
        '
        Me.FxLabel12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel12.ForeColor = System.Drawing.Color.White
        Me.FxLabel12.ItemHeadline = True
        Me.FxLabel12.Location = New System.Drawing.Point(4, 122)
        Me.FxLabel12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel12.Name = "FxLabel12"
        Me.FxLabel12.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel12.TabIndex = 88
        Me.FxLabel12.Tag = "title"
        Me.FxLabel12.Text = "失点"
        Me.FxLabel12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel12.UseMnemonic = False
        '
        'FxLabel8
        '
        Me.FxLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel8.ForeColor = System.Drawing.Color.White
        Me.FxLabel8.ItemHeadline = True
        Me.FxLabel8.Location = New System.Drawing.Point(3, 95)
        Me.FxLabel8.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel8.Name = "FxLabel8"
        Me.FxLabel8.Size = New System.Drawing.Size(85, 22)
        Me.FxLabel8.TabIndex = 87
        Me.FxLabel8.Tag = "title"
        Me.FxLabel8.Text = "投球回数"
        Me.FxLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel8.UseMnemonic = False
        '
        'FxLabel9
        '
        Me.FxLabel9.AutoSize = True
        Me.FxLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel9.ItemHeadline = True
        Me.FxLabel9.Location = New System.Drawing.Point(250, 95)
        Me.FxLabel9.Name = "FxLabel9"
        Me.FxLabel9.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel9.TabIndex = 86
        Me.FxLabel9.Tag = "title"
        Me.FxLabel9.Text = "/3"
        Me.FxLabel9.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel9.UseMnemonic = False
        '
        'cmbPInning3
        '
        Me.cmbPInning3.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPInning3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPInning3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbPInning3.FormattingEnabled = True
        Me.cmbPInning3.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbPInning3.Location = New System.Drawing.Point(207, 95)
        Me.cmbPInning3.Name = "cmbPInning3"
        Me.cmbPInning3.Size = New System.Drawing.Size(35, 23)
        Me.cmbPInning3.TabIndex = 5
        '
        'FxLabel10
        '
        Me.FxLabel10.AutoSize = True
        Me.FxLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel10.ItemHeadline = True
        Me.FxLabel10.Location = New System.Drawing.Point(172, 95)
        Me.FxLabel10.Name = "FxLabel10"
        Me.FxLabel10.Size = New System.Drawing.Size(23, 15)
        Me.FxLabel10.TabIndex = 84
        Me.FxLabel10.Tag = "title"
        Me.FxLabel10.Text = "回"
        Me.FxLabel10.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.FxLabel10.UseMnemonic = False
        '
        'cmbPInning2
        '
        Me.cmbPInning2.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPInning2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPInning2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    End Sub
End Class
