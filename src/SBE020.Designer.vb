Partial Class SBE020
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim Cell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Cell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer
        Me.txtPTeamScore = New NC.Fx.Windows.Forms.FxTextBox
        Me.txtFTeamScore = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtPTeamNM = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel11 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtFTeamNM = New NC.Fx.Windows.Forms.FxTextBox
        Me.txtConve = New NC.Fx.Windows.Forms.FxTextBox
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer
        Me.SplitContainer3 = New System.Windows.Forms.SplitContainer
        Me.FxLabel3 = New NC.Fx.Windows.Forms.FxLabel
        Me.spdResult = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.SplitContainer4 = New System.Windows.Forms.SplitContainer
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.SplitContainer6 = New System.Windows.Forms.SplitContainer
        Me.spdFBatter = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnDownFBatter = New NC.Fx.Windows.Forms.FxButton
        Me.btnUpFBatter = New NC.Fx.Windows.Forms.FxButton
        Me.btnDelFBatter = New NC.Fx.Windows.Forms.FxButton
        Me.btnAddFBatter = New NC.Fx.Windows.Forms.FxButton
        Me.txtFBatter = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel6 = New NC.Fx.Windows.Forms.FxLabel
        Me.spdFPitcher = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btnDelFPitcher = New NC.Fx.Windows.Forms.FxButton
        Me.btnAddFPitcher = New NC.Fx.Windows.Forms.FxButton
        Me.txtFPitcher = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel7 = New NC.Fx.Windows.Forms.FxLabel
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.SplitContainer7 = New System.Windows.Forms.SplitContainer
        Me.spdPBatter = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.btnDownPBatter = New NC.Fx.Windows.Forms.FxButton
        Me.btnUpPBatter = New NC.Fx.Windows.Forms.FxButton
        Me.btnDelPBatter = New NC.Fx.Windows.Forms.FxButton
        Me.btnAddPBatter = New NC.Fx.Windows.Forms.FxButton
        Me.txtPBatter = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel21 = New NC.Fx.Windows.Forms.FxLabel
        Me.spdPPitcher = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.btnDelPPitcher = New NC.Fx.Windows.Forms.FxButton
        Me.btnAddPPitcher = New NC.Fx.Windows.Forms.FxButton
        Me.txtPPitcher = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel22 = New NC.Fx.Windows.Forms.FxLabel
        Me.SplitContainer5 = New System.Windows.Forms.SplitContainer
        Me.GrpBatter = New NC.Fx.Windows.Forms.FxGroupBox
        Me.txtBatterNUM = New NC.Fx.Windows.Forms.FxTextBox
        Me.btnBatterSearch = New NC.Fx.Windows.Forms.FxButton
        Me.Chk_Starting = New System.Windows.Forms.CheckBox
        Me.txtBatterNM = New NC.Fx.Windows.Forms.FxTextBox
        Me.CMB_BatterOrder = New NC.Fx.Windows.Forms.FxComboBox
        Me.CMB_POSI4 = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxLabel24 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel25 = New NC.Fx.Windows.Forms.FxLabel
        Me.CMB_POSI3 = New NC.Fx.Windows.Forms.FxComboBox
        Me.CMB_POSI2 = New NC.Fx.Windows.Forms.FxComboBox
        Me.CMB_POSI1 = New NC.Fx.Windows.Forms.FxComboBox
        Me.btnBatter = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel26 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxRadioButton1 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.GrpBatterRecord = New NC.Fx.Windows.Forms.FxGroupBox
        Me.Battinggrp = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rdoBattingTyp4 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdoBattingTyp3 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdoBattingTyp2 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdoBattingTyp1 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdo02 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.FxLabel23 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbInning2 = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxLabel5 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel4 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbBatter2 = New NC.Fx.Windows.Forms.FxComboBox
        Me.lbl16 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnBatterClear = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel20 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel19 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbScore = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmbResult2 = New NC.Fx.Windows.Forms.FxComboBox
        Me.cmbResult1 = New NC.Fx.Windows.Forms.FxComboBox
        Me.btnBatterRecord = New NC.Fx.Windows.Forms.FxButton
        Me.FxRadioButton5 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.GrpPitcherRecord = New System.Windows.Forms.GroupBox
        Me.btnPull4 = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd4 = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel18 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtWild = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel29 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtPitcherNUM = New NC.Fx.Windows.Forms.FxTextBox
        Me.btnPitcherSearch = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel28 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtPitcherNM = New NC.Fx.Windows.Forms.FxTextBox
        Me.CMB_PircherOrder = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxLabel27 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnPull3 = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd3 = New NC.Fx.Windows.Forms.FxButton
        Me.btnPull2 = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd2 = New NC.Fx.Windows.Forms.FxButton
        Me.btnPull1 = New NC.Fx.Windows.Forms.FxButton
        Me.btnAdd1 = New NC.Fx.Windows.Forms.FxButton
        Me.FxLabel17 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel16 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel15 = New NC.Fx.Windows.Forms.FxLabel
        Me.txtBork = New NC.Fx.Windows.Forms.FxTextBox
        Me.txtSelfGoal = New NC.Fx.Windows.Forms.FxTextBox
        Me.txtGoal = New NC.Fx.Windows.Forms.FxTextBox
        Me.FxLabel14 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel13 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel12 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel8 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel9 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbPInning3 = New NC.Fx.Windows.Forms.FxComboBox
        Me.FxLabel10 = New NC.Fx.Windows.Forms.FxLabel
        Me.cmbPInning2 = New NC.Fx.Windows.Forms.FxComboBox
        Me.btnPitcherRecord = New NC.Fx.Windows.Forms.FxButton
        Me.FxPanel2 = New NC.Fx.Windows.Forms.FxPanel
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.btnPre = New NC.Fx.Windows.Forms.FxButton
        Me.BtnEXCEL = New NC.Fx.Windows.Forms.FxButton
        Me.FxPanel3 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton
        Me.btnCancel = New NC.Fx.Windows.Forms.FxButton
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.pnl01.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.SplitContainer3.Panel1.SuspendLayout()
        Me.SplitContainer3.Panel2.SuspendLayout()
        Me.SplitContainer3.SuspendLayout()
        Me.SplitContainer4.Panel1.SuspendLayout()
        Me.SplitContainer4.Panel2.SuspendLayout()
        Me.SplitContainer4.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer6.Panel1.SuspendLayout()
        Me.SplitContainer6.Panel2.SuspendLayout()
        Me.SplitContainer6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.SplitContainer7.Panel1.SuspendLayout()
        Me.SplitContainer7.Panel2.SuspendLayout()
        Me.SplitContainer7.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SplitContainer5.Panel1.SuspendLayout()
        Me.SplitContainer5.Panel2.SuspendLayout()
        Me.SplitContainer5.SuspendLayout()
        Me.GrpBatter.SuspendLayout()
        Me.GrpBatterRecord.SuspendLayout()
        Me.Battinggrp.SuspendLayout()
        Me.GrpPitcherRecord.SuspendLayout()
        Me.FxPanel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.FxPanel3.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Location = New System.Drawing.Point(0, 101)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Location = New System.Drawing.Point(0, 124)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Location = New System.Drawing.Point(0, 149)
        '
        'txtMyteam
        '
        Me.txtMyteam.Location = New System.Drawing.Point(0, 174)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Location = New System.Drawing.Point(0, 199)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Location = New System.Drawing.Point(0, 224)
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.SplitContainer1)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1284, 714)
        Me.pnl01.TabIndex = 0
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(9, 9)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtPTeamScore)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtFTeamScore)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FxLabel2)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FxLabel1)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtPTeamNM)
        Me.SplitContainer1.Panel1.Controls.Add(Me.FxLabel11)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtFTeamNM)
        Me.SplitContainer1.Panel1.Controls.Add(Me.txtConve)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.Controls.Add(Me.FxPanel2)
        Me.SplitContainer1.Size = New System.Drawing.Size(1262, 692)
        Me.SplitContainer1.SplitterDistance = 35
        Me.SplitContainer1.TabIndex = 58
        '
        'txtPTeamScore
        '
        Me.txtPTeamScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPTeamScore.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPTeamScore.Location = New System.Drawing.Point(975, 3)
        Me.txtPTeamScore.Name = "txtPTeamScore"
        Me.txtPTeamScore.ReadOnly = True
        Me.txtPTeamScore.Size = New System.Drawing.Size(24, 22)
        Me.txtPTeamScore.TabIndex = 62
        Me.txtPTeamScore.TabStop = False
        Me.txtPTeamScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtFTeamScore
        '
        Me.txtFTeamScore.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFTeamScore.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFTeamScore.Location = New System.Drawing.Point(613, 5)
        Me.txtFTeamScore.Name = "txtFTeamScore"
        Me.txtFTeamScore.ReadOnly = True
        Me.txtFTeamScore.Size = New System.Drawing.Size(24, 22)
        Me.txtFTeamScore.TabIndex = 61
        Me.txtFTeamScore.TabStop = False
        Me.txtFTeamScore.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'FxLabel2
        '
        Me.FxLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel2.ForeColor = System.Drawing.Color.White
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(914, 3)
        Me.FxLabel2.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(54, 22)
        Me.FxLabel2.TabIndex = 60
        Me.FxLabel2.Tag = "title"
        Me.FxLabel2.Text = "後攻"
        Me.FxLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel2.UseMnemonic = False
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.White
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(552, 5)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(54, 22)
        Me.FxLabel1.TabIndex = 59
        Me.FxLabel1.Tag = "title"
        Me.FxLabel1.Text = "先攻"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel1.UseMnemonic = False
        '
        'txtPTeamNM
        '
        Me.txtPTeamNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPTeamNM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtPTeamNM.Location = New System.Drawing.Point(1005, 2)
        Me.txtPTeamNM.Name = "txtPTeamNM"
        Me.txtPTeamNM.ReadOnly = True
        Me.txtPTeamNM.Size = New System.Drawing.Size(251, 22)
        Me.txtPTeamNM.TabIndex = 58
        Me.txtPTeamNM.TabStop = False
        '
        'FxLabel11
        '
        Me.FxLabel11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel11.ForeColor = System.Drawing.Color.White
        Me.FxLabel11.ItemHeadline = True
        Me.FxLabel11.Location = New System.Drawing.Point(3, 4)
        Me.FxLabel11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel11.Name = "FxLabel11"
        Me.FxLabel11.Size = New System.Drawing.Size(61, 22)
        Me.FxLabel11.TabIndex = 57
        Me.FxLabel11.Tag = "title"
        Me.FxLabel11.Text = "大会名"
        Me.FxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel11.UseMnemonic = False
        '
        'txtFTeamNM
        '
        Me.txtFTeamNM.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtFTeamNM.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtFTeamNM.Location = New System.Drawing.Point(643, 4)
        Me.txtFTeamNM.Name = "txtFTeamNM"
        Me.txtFTeamNM.ReadOnly = True
        Me.txtFTeamNM.Size = New System.Drawing.Size(251, 22)
        Me.txtFTeamNM.TabIndex = 4
        Me.txtFTeamNM.TabStop = False
        '
        'txtConve
        '
        Me.txtConve.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtConve.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtConve.Location = New System.Drawing.Point(71, 3)
        Me.txtConve.Name = "txtConve"
        Me.txtConve.ReadOnly = True
        Me.txtConve.Size = New System.Drawing.Size(435, 22)
        Me.txtConve.TabIndex = 2
        Me.txtConve.TabStop = False
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.SplitContainer3)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.SplitContainer4)
        Me.SplitContainer2.Size = New System.Drawing.Size(1262, 617)
        Me.SplitContainer2.SplitterDistance = 506
        Me.SplitContainer2.TabIndex = 0
        '
        'SplitContainer3
        '
        Me.SplitContainer3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer3.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer3.Name = "SplitContainer3"
        Me.SplitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer3.Panel1
        '
        Me.SplitContainer3.Panel1.Controls.Add(Me.FxLabel3)
        '
        'SplitContainer3.Panel2
        '
        Me.SplitContainer3.Panel2.Controls.Add(Me.spdResult)
        Me.SplitContainer3.Size = New System.Drawing.Size(506, 617)
        Me.SplitContainer3.SplitterDistance = 25
        Me.SplitContainer3.TabIndex = 0
        Me.SplitContainer3.TabStop = False
        '
        'FxLabel3
        '
        Me.FxLabel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.FxLabel3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel3.ForeColor = System.Drawing.Color.White
        Me.FxLabel3.ItemHeadline = True
        Me.FxLabel3.Location = New System.Drawing.Point(0, 0)
        Me.FxLabel3.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel3.Name = "FxLabel3"
        Me.FxLabel3.Size = New System.Drawing.Size(86, 25)
        Me.FxLabel3.TabIndex = 58
        Me.FxLabel3.Tag = "title"
        Me.FxLabel3.Text = "成績一覧"
        Me.FxLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel3.UseMnemonic = False
        '
        'spdResult
        '
        Me.spdResult.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        ColumnElement1.Lock = True
        ColumnElement1.Width = 0
        ColumnElement2.Lock = True
        ColumnElement2.Width = 50
        ColumnElement3.Lock = True
        ColumnElement3.Width = 25
        ColumnElement4.Lock = True
        ColumnElement4.Width = 40
        ColumnElement5.Lock = True
        ColumnElement5.Width = 170
        ColumnElement6.Lock = True
        ColumnElement6.Width = 40
        ColumnElement7.Lock = True
        ColumnElement7.Width = 80
        ColumnElement8.Lock = True
        ColumnElement8.Width = 25
        ColumnElement9.Lock = True
        ColumnElement9.Width = 170
        ColumnElement10.Lock = True
        ColumnElement10.Visible = False
        ColumnElement11.Lock = True
        ColumnElement11.Visible = False
        ColumnElement12.Lock = True
        ColumnElement12.Visible = False
        ColumnElement13.Lock = True
        ColumnElement13.Visible = False
        Me.spdResult.Columns.Add(ColumnElement1)
        Me.spdResult.Columns.Add(ColumnElement2)
        Me.spdResult.Columns.Add(ColumnElement3)
        Me.spdResult.Columns.Add(ColumnElement4)
        Me.spdResult.Columns.Add(ColumnElement5)
        Me.spdResult.Columns.Add(ColumnElement6)
        Me.spdResult.Columns.Add(ColumnElement7)
        Me.spdResult.Columns.Add(ColumnElement8)
        Me.spdResult.Columns.Add(ColumnElement9)
        Me.spdResult.Columns.Add(ColumnElement10)
        Me.spdResult.Columns.Add(ColumnElement11)
        Me.spdResult.Columns.Add(ColumnElement12)
        Me.spdResult.Columns.Add(ColumnElement13)
        Me.spdResult.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spdResult.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spdResult.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spdResult.HorizontalScroll.AutoRedraw = True
        Me.spdResult.HorizontalScroll.Enabled = True
        Me.spdResult.HorizontalScroll.LargeChange = 485
        Me.spdResult.HorizontalScroll.Location = New System.Drawing.Point(0, 567)
        Me.spdResult.HorizontalScroll.Maximum = 600
        Me.spdResult.HorizontalScroll.Name = "hScrollBar"
        Me.spdResult.HorizontalScroll.Size = New System.Drawing.Size(485, 17)
        Me.spdResult.HorizontalScroll.TabIndex = 16
        Me.spdResult.HorizontalScroll.Visible = True
        Me.spdResult.Location = New System.Drawing.Point(0, 0)
        Me.spdResult.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spdResult.Name = "spdResult"
        Me.spdResult.RecordCount = 1
        RowElement5.Height = 35
        RowElement5.Lock = True
        RowElement6.Lock = True
        Me.spdResult.Rows.Add(RowElement5)
        Me.spdResult.Rows.Add(RowElement6)
        Me.spdResult.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Row
        Cell14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell14.Column = 0
        Cell14.ForeColor = System.Drawing.Color.White
        Cell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell14.Row = 0
        Cell14.Text = "NO"
        Cell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell15.Column = 1
        Cell15.ForeColor = System.Drawing.Color.White
        Cell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell15.Row = 0
        Cell15.Text = "イニング"
        Cell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell16.Column = 2
        Cell16.ForeColor = System.Drawing.Color.White
        Cell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell16.Row = 0
        Cell16.Text = "打順"
        Cell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell17.Column = 3
        Cell17.ForeColor = System.Drawing.Color.White
        Cell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell17.Row = 0
        Cell17.Text = "削除"
        Cell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell18.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell18.Column = 4
        Cell18.ForeColor = System.Drawing.Color.White
        Cell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell18.Row = 0
        Cell18.Text = "氏名"
        Cell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell19.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell19.Column = 5
        Cell19.ForeColor = System.Drawing.Color.White
        Cell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell19.Row = 0
        Cell19.Text = "背番号"
        Cell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell20.Column = 6
        Cell20.ForeColor = System.Drawing.Color.White
        Cell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell20.Row = 0
        Cell20.Text = "成績"
        Cell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell21.Column = 7
        Cell21.ForeColor = System.Drawing.Color.White
        Cell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell21.Row = 0
        Cell21.Text = "打点"
        Cell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Cell22.Column = 8
        Cell22.ForeColor = System.Drawing.Color.White
        Cell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell22.Row = 0
        Cell22.Text = "投手名"
        Cell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell1.Column = 9
        Cell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell1.Row = 0
        Cell1.Text = "投手背番号"
        Cell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell2.Column = 10
        Cell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell2.Row = 0
        Cell2.Text = "打席種別"
        Cell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell3.Column = 11
        Cell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell3.Row = 0
        Cell3.Text = "成績ポジション"
        Cell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell4.Column = 12
        Cell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell4.Row = 0
        Cell4.Text = "表裏"
        Cell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell5.Column = 0
        Cell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell5.MappingName = "NO"
        Cell5.Row = 1
        Cell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell6.Column = 1
        Cell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell6.MappingName = "INNING"
        Cell6.Row = 1
        Cell6.TabStop = False
        Cell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell7.Column = 2
        Cell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell7.MappingName = "ORDER"
        Cell7.MaxLength = 2
        Cell7.Row = 1
        Cell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell8.Column = 3
        Cell8.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        Cell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell8.MaxLength = 32672
        Cell8.Row = 1
        Cell8.TabStop = False
        Cell8.Text = "削除"
        Cell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell9.Column = 4
        Cell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell9.MappingName = "BATTER_NM"
        Cell9.Row = 1
        Cell9.TabStop = False
        Cell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell10.Column = 5
        Cell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell10.MappingName = "BATTER_NUM"
        Cell10.Row = 1
        Cell10.TabStop = False
        Cell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell11.Column = 6
        Cell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell11.MappingName = "RESULT"
        Cell11.Row = 1
        Cell11.TabStop = False
        Cell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell12.Column = 7
        Cell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell12.MappingName = "GOAL"
        Cell12.Row = 1
        Cell12.TabStop = False
        Cell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell13.Column = 8
        Cell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell13.MappingName = "PITCHER_NM"
        Cell13.Row = 1
        Cell13.TabStop = False
        Cell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell23.Column = 9
        Cell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell23.MappingName = "PITCHER_NUM"
        Cell23.Row = 1
        Cell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell24.Column = 10
        Cell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell24.MappingName = "BATTING_TYPE"
        Cell24.Row = 1
        Cell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell25.Column = 11
        Cell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell25.MappingName = "RESULT_POSI"
        Cell25.Row = 1
        Cell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Cell26.Column = 12
        Cell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Cell26.MappingName = "SIDE"
        Cell26.Row = 1
        Cell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spdResult.SettingCells.Add(Cell14)
        Me.spdResult.SettingCells.Add(Cell15)
        Me.spdResult.SettingCells.Add(Cell16)
        Me.spdResult.SettingCells.Add(Cell17)
        Me.spdResult.SettingCells.Add(Cell18)
        Me.spdResult.SettingCells.Add(Cell19)
        Me.spdResult.SettingCells.Add(Cell20)
        Me.spdResult.SettingCells.Add(Cell21)
        Me.spdResult.SettingCells.Add(Cell22)
        Me.spdResult.SettingCells.Add(Cell1)
        Me.spdResult.SettingCells.Add(Cell2)
        Me.spdResult.SettingCells.Add(Cell3)
        Me.spdResult.SettingCells.Add(Cell4)
        Me.spdResult.SettingCells.Add(Cell5)
        Me.spdResult.SettingCells.Add(Cell6)
        Me.spdResult.SettingCells.Add(Cell7)
        Me.spdResult.SettingCells.Add(Cell8)
        Me.spdResult.SettingCells.Add(Cell9)
        Me.spdResult.SettingCells.Add(Cell10)
        Me.spdResult.SettingCells.Add(Cell11)
        Me.spdResult.SettingCells.Add(Cell12)
        Me.spdResult.SettingCells.Add(Cell13)
        Me.spdResult.SettingCells.Add(Cell23)
        Me.spdResult.SettingCells.Add(Cell24)
        Me.spdResult.SettingCells.Add(Cell25)
        Me.spdResult.SettingCells.Add(Cell26)
        Me.spdResult.Size = New System.Drawing.Size(506, 588)
        Me.spdResult.TabIndex = 15
        Me.spdResult.TabStop = False
        Me.spdResult.TitleColumnCount = 1
        Me.spdResult.TitleRowCount = 1
        Me.spdResult.TitleRowSelectKeepOut = True
        Me.spdResult.VerticalScroll.AutoRedraw = True
        Me.spdResult.VerticalScroll.Enabled = False
        Me.spdResult.VerticalScroll.LargeChange = 1
        Me.spdResult.VerticalScroll.Location = New System.Drawing.Point(485, 0)
        Me.spdResult.VerticalScroll.Maximum = 18
        Me.spdResult.VerticalScroll.Name = "vScrollBar"
        Me.spdResult.VerticalScroll.Size = New System.Drawing.Size(17, 567)
        Me.spdResult.VerticalScroll.TabIndex = 17
        Me.spdResult.VerticalScroll.Visible = True
        Me.spdResult.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        '
        'SplitContainer4
        '
        Me.SplitContainer4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer4.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer4.Name = "SplitContainer4"
        '
        'SplitContainer4.Panel1
        '
        Me.SplitContainer4.Panel1.Controls.Add(Me.TabControl1)
        '
        'SplitContainer4.Panel2
        '
        Me.SplitContainer4.Panel2.AutoScroll = True
        Me.SplitContainer4.Panel2.Controls.Add(Me.SplitContainer5)
        Me.SplitContainer4.Size = New System.Drawing.Size(752, 617)
        Me.SplitContainer4.SplitterDistance = 421
        Me.SplitContainer4.TabIndex = 0
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(421, 617)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.TabStop = False
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.SplitContainer6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(413, 591)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "先攻"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'SplitContainer6
        '
        Me.SplitContainer6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer6.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer6.Name = "SplitContainer6"
        Me.SplitContainer6.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer6.Panel1
        '
        Me.SplitContainer6.Panel1.Controls.Add(Me.spdFBatter)
        Me.SplitContainer6.Panel1.Controls.Add(Me.Panel1)
        '
        'SplitContainer6.Panel2
        '
        Me.SplitContainer6.Panel2.Controls.Add(Me.spdFPitcher)
        Me.SplitContainer6.Panel2.Controls.Add(Me.Panel2)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
End Class
