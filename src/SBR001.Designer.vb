<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBR001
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
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.btnSBR015 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnSBR004_02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnSBR003 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxLabel10 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel11 = New NC.Fx.Windows.Forms.FxLabel()
        Me.txnTokyu = New NC.Fx.Windows.Forms.FxNumericBox()
        Me.txnDaseki = New NC.Fx.Windows.Forms.FxNumericBox()
        Me.txnShiai = New NC.Fx.Windows.Forms.FxNumericBox()
        Me.FxLabel7 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel8 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel9 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel6 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel5 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblDaseki = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblTokyu = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblShiai = New NC.Fx.Windows.Forms.FxLabel()
        Me.btnSBR002 = New NC.Fx.Windows.Forms.FxButton()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btnSBR004 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxButton1 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnSBR005_02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btnSBR005 = New NC.Fx.Windows.Forms.FxButton()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.FxButton1)
        Me.pnl01.Controls.Add(Me.btnSBR005_02)
        Me.pnl01.Controls.Add(Me.btnSBR005)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(687, 350)
        Me.pnl01.TabIndex = 0
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.btnClose)
        Me.pnl02.Controls.Add(Me.btnSBR015)
        Me.pnl02.Controls.Add(Me.btnSBR004_02)
        Me.pnl02.Controls.Add(Me.btnSBR003)
        Me.pnl02.Controls.Add(Me.FxLabel10)
        Me.pnl02.Controls.Add(Me.FxLabel11)
        Me.pnl02.Controls.Add(Me.txnTokyu)
        Me.pnl02.Controls.Add(Me.txnDaseki)
        Me.pnl02.Controls.Add(Me.txnShiai)
        Me.pnl02.Controls.Add(Me.FxLabel7)
        Me.pnl02.Controls.Add(Me.FxLabel8)
        Me.pnl02.Controls.Add(Me.FxLabel9)
        Me.pnl02.Controls.Add(Me.FxLabel6)
        Me.pnl02.Controls.Add(Me.FxLabel5)
        Me.pnl02.Controls.Add(Me.lblDaseki)
        Me.pnl02.Controls.Add(Me.lblTokyu)
        Me.pnl02.Controls.Add(Me.FxLabel2)
        Me.pnl02.Controls.Add(Me.FxLabel1)
        Me.pnl02.Controls.Add(Me.lblShiai)
        Me.pnl02.Controls.Add(Me.btnSBR002)
        Me.pnl02.Controls.Add(Me.lbl01)
        Me.pnl02.Controls.Add(Me.btnSBR004)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(665, 325)
        Me.pnl02.TabIndex = 0
        '
        'btnClose
        '
        Me.btnClose.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(553, 295)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'btnSBR015
        '
        Me.btnSBR015.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR015.Location = New System.Drawing.Point(162, 197)
        Me.btnSBR015.Name = "btnSBR015"
        Me.btnSBR015.Size = New System.Drawing.Size(321, 56)
        Me.btnSBR015.TabIndex = 22
        Me.btnSBR015.Text = "打撃・守備・投手記録の印刷"
        Me.btnSBR015.UseVisualStyleBackColor = True
        '
        'btnSBR004_02
        '
        Me.btnSBR004_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR004_02.Location = New System.Drawing.Point(529, 433)
        Me.btnSBR004_02.Name = "btnSBR004_02"
        Me.btnSBR004_02.Size = New System.Drawing.Size(241, 56)
        Me.btnSBR004_02.TabIndex = 20
        Me.btnSBR004_02.Text = "(移動済み)チーム一覧印刷(登録順)"
        Me.btnSBR004_02.UseVisualStyleBackColor = True
        Me.btnSBR004_02.Visible = False
        '
        'btnSBR003
        '
        Me.btnSBR003.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR003.Location = New System.Drawing.Point(162, 111)
        Me.btnSBR003.Name = "btnSBR003"
        Me.btnSBR003.Size = New System.Drawing.Size(321, 56)
        Me.btnSBR003.TabIndex = 17
        Me.btnSBR003.Text = "大会結果報告書印刷"
        Me.btnSBR003.UseVisualStyleBackColor = True
        '
        'FxLabel10
        '
        Me.FxLabel10.BackColor = System.Drawing.Color.White
        Me.FxLabel10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel10.ItemHeadline = True
        Me.FxLabel10.Location = New System.Drawing.Point(632, 43)
        Me.FxLabel10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel10.Name = "FxLabel10"
        Me.FxLabel10.Size = New System.Drawing.Size(47, 22)
        Me.FxLabel10.TabIndex = 15
        Me.FxLabel10.Tag = ""
        Me.FxLabel10.Text = "回"
        Me.FxLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel10.UseMnemonic = False
        '
        'FxLabel11
        '
        Me.FxLabel11.BackColor = System.Drawing.Color.White
        Me.FxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel11.ItemHeadline = True
        Me.FxLabel11.Location = New System.Drawing.Point(413, 40)
        Me.FxLabel11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel11.Name = "FxLabel11"
        Me.FxLabel11.Size = New System.Drawing.Size(41, 22)
        Me.FxLabel11.TabIndex = 12
        Me.FxLabel11.Tag = ""
        Me.FxLabel11.Text = "打席"
        Me.FxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel11.UseMnemonic = False
        '
        'txnTokyu
        '
        Me.txnTokyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txnTokyu.FormatString = "#,##0"
        Me.txnTokyu.Location = New System.Drawing.Point(592, 42)
        Me.txnTokyu.Name = "txnTokyu"
        Me.txnTokyu.Size = New System.Drawing.Size(36, 22)
        Me.txnTokyu.TabIndex = 14
        '
        'txnDaseki
        '
        Me.txnDaseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txnDaseki.FormatString = "#,##0"
        Me.txnDaseki.Location = New System.Drawing.Point(373, 40)
        Me.txnDaseki.Name = "txnDaseki"
        Me.txnDaseki.Size = New System.Drawing.Size(36, 22)
        Me.txnDaseki.TabIndex = 11
        Me.txnDaseki.Tag = ""
        '
        'txnShiai
        '
        Me.txnShiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txnShiai.FormatString = "#,##0"
        Me.txnShiai.Location = New System.Drawing.Point(198, 40)
        Me.txnShiai.Name = "txnShiai"
        Me.txnShiai.Size = New System.Drawing.Size(36, 22)
        Me.txnShiai.TabIndex = 9
        '
        'FxLabel7
        '
        Me.FxLabel7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel7.ForeColor = System.Drawing.Color.White
        Me.FxLabel7.ItemHeadline = True
        Me.FxLabel7.Location = New System.Drawing.Point(460, 40)
        Me.FxLabel7.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel7.Name = "FxLabel7"
        Me.FxLabel7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel7.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel7.TabIndex = 13
        Me.FxLabel7.Tag = ""
        Me.FxLabel7.Text = "規定投球回"
        Me.FxLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel7.UseMnemonic = False
        '
        'FxLabel8
        '
        Me.FxLabel8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel8.ForeColor = System.Drawing.Color.White
        Me.FxLabel8.ItemHeadline = True
        Me.FxLabel8.Location = New System.Drawing.Point(241, 40)
        Me.FxLabel8.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel8.Name = "FxLabel8"
        Me.FxLabel8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel8.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel8.TabIndex = 10
        Me.FxLabel8.Tag = ""
        Me.FxLabel8.Text = "規定打席数"
        Me.FxLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel8.UseMnemonic = False
        '
        'FxLabel9
        '
        Me.FxLabel9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel9.ForeColor = System.Drawing.Color.White
        Me.FxLabel9.ItemHeadline = True
        Me.FxLabel9.Location = New System.Drawing.Point(10, 40)
        Me.FxLabel9.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel9.Name = "FxLabel9"
        Me.FxLabel9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel9.Size = New System.Drawing.Size(178, 25)
        Me.FxLabel9.TabIndex = 8
        Me.FxLabel9.Tag = ""
        Me.FxLabel9.Text = "個人記録印刷用試合数"
        Me.FxLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel9.UseMnemonic = False
        '
        'FxLabel6
        '
        Me.FxLabel6.BackColor = System.Drawing.Color.White
        Me.FxLabel6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel6.ItemHeadline = True
        Me.FxLabel6.Location = New System.Drawing.Point(632, 13)
        Me.FxLabel6.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel6.Name = "FxLabel6"
        Me.FxLabel6.Size = New System.Drawing.Size(47, 22)
        Me.FxLabel6.TabIndex = 7
        Me.FxLabel6.Tag = ""
        Me.FxLabel6.Text = "回"
        Me.FxLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel6.UseMnemonic = False
        '
        'FxLabel5
        '
        Me.FxLabel5.BackColor = System.Drawing.Color.White
        Me.FxLabel5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel5.ItemHeadline = True
        Me.FxLabel5.Location = New System.Drawing.Point(413, 13)
        Me.FxLabel5.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel5.Name = "FxLabel5"
        Me.FxLabel5.Size = New System.Drawing.Size(41, 22)
        Me.FxLabel5.TabIndex = 4
        Me.FxLabel5.Tag = ""
        Me.FxLabel5.Text = "打席"
        Me.FxLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel5.UseMnemonic = False
        '
        'lblDaseki
        '
        Me.lblDaseki.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblDaseki.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblDaseki.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDaseki.Location = New System.Drawing.Point(373, 13)
        Me.lblDaseki.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblDaseki.Name = "lblDaseki"
        Me.lblDaseki.Size = New System.Drawing.Size(36, 22)
        Me.lblDaseki.TabIndex = 3
        Me.lblDaseki.Tag = ""
        Me.lblDaseki.Text = "XXX"
        Me.lblDaseki.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblDaseki.UseMnemonic = False
        Me.lblDaseki.Value = "XXX"
        '
        'lblTokyu
        '
        Me.lblTokyu.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblTokyu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTokyu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTokyu.Location = New System.Drawing.Point(592, 13)
        Me.lblTokyu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblTokyu.Name = "lblTokyu"
        Me.lblTokyu.Size = New System.Drawing.Size(36, 22)
        Me.lblTokyu.TabIndex = 6
        Me.lblTokyu.Tag = ""
        Me.lblTokyu.Text = "XXX"
        Me.lblTokyu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblTokyu.UseMnemonic = False
        Me.lblTokyu.Value = "XXX"
        '
        'FxLabel2
        '
        Me.FxLabel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel2.ForeColor = System.Drawing.Color.White
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(460, 12)
        Me.FxLabel2.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel2.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel2.TabIndex = 5
        Me.FxLabel2.Tag = ""
        Me.FxLabel2.Text = "規定投球回"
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
        Me.FxLabel1.Location = New System.Drawing.Point(241, 12)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.FxLabel1.Size = New System.Drawing.Size(128, 25)
        Me.FxLabel1.TabIndex = 2
        Me.FxLabel1.Tag = ""
        Me.FxLabel1.Text = "規定打席数"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FxLabel1.UseMnemonic = False
        '
        'lblShiai
        '
        Me.lblShiai.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lblShiai.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblShiai.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiai.Location = New System.Drawing.Point(197, 13)
        Me.lblShiai.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblShiai.Name = "lblShiai"
        Me.lblShiai.Size = New System.Drawing.Size(36, 22)
        Me.lblShiai.TabIndex = 1
        Me.lblShiai.Tag = ""
        Me.lblShiai.Text = "XXX"
        Me.lblShiai.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblShiai.UseMnemonic = False
        Me.lblShiai.Value = "XXX"
        '
        'btnSBR002
        '
        Me.btnSBR002.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR002.Location = New System.Drawing.Point(498, 383)
        Me.btnSBR002.Name = "btnSBR002"
        Me.btnSBR002.Size = New System.Drawing.Size(241, 56)
        Me.btnSBR002.TabIndex = 16
        Me.btnSBR002.Text = "(移動済)選手名印刷"
        Me.btnSBR002.UseVisualStyleBackColor = True
        Me.btnSBR002.Visible = False
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(10, 12)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl01.Size = New System.Drawing.Size(178, 25)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = ""
        Me.lbl01.Text = "規定試合数"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'btnSBR004
        '
        Me.btnSBR004.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR004.Location = New System.Drawing.Point(498, 480)
        Me.btnSBR004.Name = "btnSBR004"
        Me.btnSBR004.Size = New System.Drawing.Size(241, 56)
        Me.btnSBR004.TabIndex = 18
        Me.btnSBR004.Text = "(移動済み)チーム一覧印刷(チーム番号順)"
        Me.btnSBR004.UseVisualStyleBackColor = True
        Me.btnSBR004.Visible = False
        '
        'FxButton1
        '
        Me.FxButton1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.FxButton1.Location = New System.Drawing.Point(333, 101)
        Me.FxButton1.Name = "FxButton1"
        Me.FxButton1.Size = New System.Drawing.Size(231, 56)
        Me.FxButton1.TabIndex = 23
        Me.FxButton1.Text = "　　　打撃・守備・投手　　通算成績記録印刷"
        Me.FxButton1.UseVisualStyleBackColor = True
        Me.FxButton1.Visible = False
        '
        'btnSBR005_02
        '
        Me.btnSBR005_02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR005_02.Location = New System.Drawing.Point(299, 85)
        Me.btnSBR005_02.Name = "btnSBR005_02"
        Me.btnSBR005_02.Size = New System.Drawing.Size(231, 54)
        Me.btnSBR005_02.TabIndex = 21
        Me.btnSBR005_02.Text = "審判・記録・放送員一覧印刷（仮名名称順)"
        Me.btnSBR005_02.UseVisualStyleBackColor = True
        Me.btnSBR005_02.Visible = False
        '
        'btnSBR005
        '
        Me.btnSBR005.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!)
        Me.btnSBR005.Location = New System.Drawing.Point(252, 85)
        Me.btnSBR005.Name = "btnSBR005"
        Me.btnSBR005.Size = New System.Drawing.Size(231, 56)
        Me.btnSBR005.TabIndex = 19
        Me.btnSBR005.Text = "審判・記録・放送員一覧印刷（登録順)"
        Me.btnSBR005.UseVisualStyleBackColor = True
        Me.btnSBR005.Visible = False
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.txnShiai
        '
        'SBR001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(687, 398)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "SBR001"
        Me.Text = "印刷画面"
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
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents btnSBR004 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnSBR005 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lblShiai As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel7 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel8 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel9 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel6 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel5 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblDaseki As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblTokyu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel10 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents txnTokyu As NC.Fx.Windows.Forms.FxNumericBox
    Friend WithEvents txnDaseki As NC.Fx.Windows.Forms.FxNumericBox
    Friend WithEvents txnShiai As NC.Fx.Windows.Forms.FxNumericBox
    Friend WithEvents btnSBR002 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnSBR003 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnSBR004_02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnSBR005_02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnSBR015 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxButton1 As NC.Fx.Windows.Forms.FxButton

End Class
