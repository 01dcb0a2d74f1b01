<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBV001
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
        Me.FxPanel1 = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxPanel2 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.lbl17 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl16 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl15 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl14 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl13 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl12 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl11 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl10 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblshiaisu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblsensyusu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblteamsu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblshinpansu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkaijyosu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkiteiininng = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkiteidasekisu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblkiteisiaisu = New NC.Fx.Windows.Forms.FxLabel()
        Me.lblTaikaimei = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl09 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.FxPanel1.SuspendLayout()
        Me.FxPanel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'FxPanel1
        '
        Me.FxPanel1.AutoScroll = True
        Me.FxPanel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxPanel1.Controls.Add(Me.FxPanel2)
        Me.FxPanel1.Controls.Add(Me.lbl17)
        Me.FxPanel1.Controls.Add(Me.lbl16)
        Me.FxPanel1.Controls.Add(Me.lbl15)
        Me.FxPanel1.Controls.Add(Me.lbl14)
        Me.FxPanel1.Controls.Add(Me.lbl13)
        Me.FxPanel1.Controls.Add(Me.lbl12)
        Me.FxPanel1.Controls.Add(Me.lbl11)
        Me.FxPanel1.Controls.Add(Me.lbl10)
        Me.FxPanel1.Controls.Add(Me.lblshiaisu)
        Me.FxPanel1.Controls.Add(Me.lblsensyusu)
        Me.FxPanel1.Controls.Add(Me.lblteamsu)
        Me.FxPanel1.Controls.Add(Me.lblshinpansu)
        Me.FxPanel1.Controls.Add(Me.lblkaijyosu)
        Me.FxPanel1.Controls.Add(Me.lblkiteiininng)
        Me.FxPanel1.Controls.Add(Me.lblkiteidasekisu)
        Me.FxPanel1.Controls.Add(Me.lblkiteisiaisu)
        Me.FxPanel1.Controls.Add(Me.lblTaikaimei)
        Me.FxPanel1.Controls.Add(Me.lbl08)
        Me.FxPanel1.Controls.Add(Me.lbl09)
        Me.FxPanel1.Controls.Add(Me.lbl07)
        Me.FxPanel1.Controls.Add(Me.lbl06)
        Me.FxPanel1.Controls.Add(Me.lbl05)
        Me.FxPanel1.Controls.Add(Me.lbl04)
        Me.FxPanel1.Controls.Add(Me.lbl03)
        Me.FxPanel1.Controls.Add(Me.lbl02)
        Me.FxPanel1.Controls.Add(Me.lbl01)
        Me.FxPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FxPanel1.Location = New System.Drawing.Point(0, 24)
        Me.FxPanel1.Name = "FxPanel1"
        Me.FxPanel1.Padding = New System.Windows.Forms.Padding(9)
        Me.FxPanel1.Size = New System.Drawing.Size(932, 525)
        Me.FxPanel1.TabIndex = 9
        '
        'FxPanel2
        '
        Me.FxPanel2.AutoScroll = True
        Me.FxPanel2.Controls.Add(Me.btnClose)
        Me.FxPanel2.Location = New System.Drawing.Point(6, 467)
        Me.FxPanel2.Name = "FxPanel2"
        Me.FxPanel2.Size = New System.Drawing.Size(910, 45)
        Me.FxPanel2.TabIndex = 5
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(832, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 4
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lbl17
        '
        Me.lbl17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl17.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl17.ForeColor = System.Drawing.Color.White
        Me.lbl17.ItemHeadline = True
        Me.lbl17.Location = New System.Drawing.Point(260, 425)
        Me.lbl17.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl17.Name = "lbl17"
        Me.lbl17.Size = New System.Drawing.Size(90, 32)
        Me.lbl17.TabIndex = 28
        Me.lbl17.Text = "試合"
        Me.lbl17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl17.UseMnemonic = False
        '
        'lbl16
        '
        Me.lbl16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl16.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl16.ForeColor = System.Drawing.Color.White
        Me.lbl16.ItemHeadline = True
        Me.lbl16.Location = New System.Drawing.Point(260, 379)
        Me.lbl16.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl16.Name = "lbl16"
        Me.lbl16.Size = New System.Drawing.Size(90, 32)
        Me.lbl16.TabIndex = 27
        Me.lbl16.Text = "人"
        Me.lbl16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl16.UseMnemonic = False
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.White
        Me.lbl15.ItemHeadline = True
        Me.lbl15.Location = New System.Drawing.Point(260, 333)
        Me.lbl15.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.Size = New System.Drawing.Size(90, 32)
        Me.lbl15.TabIndex = 26
        Me.lbl15.Text = "チーム"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl15.UseMnemonic = False
        '
        'lbl14
        '
        Me.lbl14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl14.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl14.ForeColor = System.Drawing.Color.White
        Me.lbl14.ItemHeadline = True
        Me.lbl14.Location = New System.Drawing.Point(260, 287)
        Me.lbl14.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl14.Name = "lbl14"
        Me.lbl14.Size = New System.Drawing.Size(90, 32)
        Me.lbl14.TabIndex = 25
        Me.lbl14.Text = "人"
        Me.lbl14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl14.UseMnemonic = False
        '
        'lbl13
        '
        Me.lbl13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl13.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl13.ForeColor = System.Drawing.Color.White
        Me.lbl13.ItemHeadline = True
        Me.lbl13.Location = New System.Drawing.Point(260, 241)
        Me.lbl13.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl13.Name = "lbl13"
        Me.lbl13.Size = New System.Drawing.Size(90, 32)
        Me.lbl13.TabIndex = 24
        Me.lbl13.Text = "会場"
        Me.lbl13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl13.UseMnemonic = False
        '
        'lbl12
        '
        Me.lbl12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl12.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl12.ForeColor = System.Drawing.Color.White
        Me.lbl12.ItemHeadline = True
        Me.lbl12.Location = New System.Drawing.Point(260, 195)
        Me.lbl12.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl12.Name = "lbl12"
        Me.lbl12.Size = New System.Drawing.Size(90, 32)
        Me.lbl12.TabIndex = 23
        Me.lbl12.Text = "回"
        Me.lbl12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl12.UseMnemonic = False
        '
        'lbl11
        '
        Me.lbl11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl11.ForeColor = System.Drawing.Color.White
        Me.lbl11.ItemHeadline = True
        Me.lbl11.Location = New System.Drawing.Point(260, 149)
        Me.lbl11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl11.Name = "lbl11"
        Me.lbl11.Size = New System.Drawing.Size(90, 32)
        Me.lbl11.TabIndex = 22
        Me.lbl11.Text = "打席"
        Me.lbl11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl11.UseMnemonic = False
        '
        'lbl10
        '
        Me.lbl10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl10.ForeColor = System.Drawing.Color.White
        Me.lbl10.ItemHeadline = True
        Me.lbl10.Location = New System.Drawing.Point(260, 103)
        Me.lbl10.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl10.Name = "lbl10"
        Me.lbl10.Size = New System.Drawing.Size(90, 32)
        Me.lbl10.TabIndex = 21
        Me.lbl10.Text = "試合"
        Me.lbl10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl10.UseMnemonic = False
        '
        'lblshiaisu
        '
        Me.lblshiaisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblshiaisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblshiaisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblshiaisu.ForeColor = System.Drawing.Color.Blue
        Me.lblshiaisu.ItemHeadline = True
        Me.lblshiaisu.Location = New System.Drawing.Point(196, 425)
        Me.lblshiaisu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblshiaisu.Name = "lblshiaisu"
        Me.lblshiaisu.Size = New System.Drawing.Size(60, 32)
        Me.lblshiaisu.TabIndex = 20
        Me.lblshiaisu.Text = "大会名"
        Me.lblshiaisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblshiaisu.UseMnemonic = False
        '
        'lblsensyusu
        '
        Me.lblsensyusu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblsensyusu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblsensyusu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblsensyusu.ForeColor = System.Drawing.Color.Blue
        Me.lblsensyusu.ItemHeadline = True
        Me.lblsensyusu.Location = New System.Drawing.Point(196, 379)
        Me.lblsensyusu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblsensyusu.Name = "lblsensyusu"
        Me.lblsensyusu.Size = New System.Drawing.Size(60, 32)
        Me.lblsensyusu.TabIndex = 19
        Me.lblsensyusu.Text = "大会名"
        Me.lblsensyusu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblsensyusu.UseMnemonic = False
        '
        'lblteamsu
        '
        Me.lblteamsu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblteamsu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblteamsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblteamsu.ForeColor = System.Drawing.Color.Blue
        Me.lblteamsu.ItemHeadline = True
        Me.lblteamsu.Location = New System.Drawing.Point(196, 333)
        Me.lblteamsu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblteamsu.Name = "lblteamsu"
        Me.lblteamsu.Size = New System.Drawing.Size(60, 32)
        Me.lblteamsu.TabIndex = 18
        Me.lblteamsu.Text = "大会名"
        Me.lblteamsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblteamsu.UseMnemonic = False
        '
        'lblshinpansu
        '
        Me.lblshinpansu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblshinpansu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblshinpansu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblshinpansu.ForeColor = System.Drawing.Color.Blue
        Me.lblshinpansu.ItemHeadline = True
        Me.lblshinpansu.Location = New System.Drawing.Point(196, 287)
        Me.lblshinpansu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblshinpansu.Name = "lblshinpansu"
        Me.lblshinpansu.Size = New System.Drawing.Size(60, 32)
        Me.lblshinpansu.TabIndex = 17
        Me.lblshinpansu.Text = "大会名"
        Me.lblshinpansu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblshinpansu.UseMnemonic = False
        '
        'lblkaijyosu
        '
        Me.lblkaijyosu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkaijyosu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkaijyosu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkaijyosu.ForeColor = System.Drawing.Color.Blue
        Me.lblkaijyosu.ItemHeadline = True
        Me.lblkaijyosu.Location = New System.Drawing.Point(196, 241)
        Me.lblkaijyosu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkaijyosu.Name = "lblkaijyosu"
        Me.lblkaijyosu.Size = New System.Drawing.Size(60, 32)
        Me.lblkaijyosu.TabIndex = 16
        Me.lblkaijyosu.Text = "大会名"
        Me.lblkaijyosu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkaijyosu.UseMnemonic = False
        '
        'lblkiteiininng
        '
        Me.lblkiteiininng.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkiteiininng.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkiteiininng.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkiteiininng.ForeColor = System.Drawing.Color.Blue
        Me.lblkiteiininng.ItemHeadline = True
        Me.lblkiteiininng.Location = New System.Drawing.Point(196, 195)
        Me.lblkiteiininng.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkiteiininng.Name = "lblkiteiininng"
        Me.lblkiteiininng.Size = New System.Drawing.Size(60, 32)
        Me.lblkiteiininng.TabIndex = 15
        Me.lblkiteiininng.Text = "大会名"
        Me.lblkiteiininng.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkiteiininng.UseMnemonic = False
        '
        'lblkiteidasekisu
        '
        Me.lblkiteidasekisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkiteidasekisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkiteidasekisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkiteidasekisu.ForeColor = System.Drawing.Color.Blue
        Me.lblkiteidasekisu.ItemHeadline = True
        Me.lblkiteidasekisu.Location = New System.Drawing.Point(196, 149)
        Me.lblkiteidasekisu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkiteidasekisu.Name = "lblkiteidasekisu"
        Me.lblkiteidasekisu.Size = New System.Drawing.Size(60, 32)
        Me.lblkiteidasekisu.TabIndex = 14
        Me.lblkiteidasekisu.Text = "大会名"
        Me.lblkiteidasekisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkiteidasekisu.UseMnemonic = False
        '
        'lblkiteisiaisu
        '
        Me.lblkiteisiaisu.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblkiteisiaisu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblkiteisiaisu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblkiteisiaisu.ForeColor = System.Drawing.Color.Blue
        Me.lblkiteisiaisu.ItemHeadline = True
        Me.lblkiteisiaisu.Location = New System.Drawing.Point(196, 103)
        Me.lblkiteisiaisu.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblkiteisiaisu.Name = "lblkiteisiaisu"
        Me.lblkiteisiaisu.Size = New System.Drawing.Size(60, 32)
        Me.lblkiteisiaisu.TabIndex = 13
        Me.lblkiteisiaisu.Text = "大会名"
        Me.lblkiteisiaisu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblkiteisiaisu.UseMnemonic = False
        '
        'lblTaikaimei
        '
        Me.lblTaikaimei.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblTaikaimei.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTaikaimei.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTaikaimei.ForeColor = System.Drawing.Color.Blue
        Me.lblTaikaimei.ItemHeadline = True
        Me.lblTaikaimei.Location = New System.Drawing.Point(196, 40)
        Me.lblTaikaimei.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblTaikaimei.Name = "lblTaikaimei"
        Me.lblTaikaimei.Size = New System.Drawing.Size(653, 32)
        Me.lblTaikaimei.TabIndex = 12
        Me.lblTaikaimei.Text = "大会名"
        Me.lblTaikaimei.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTaikaimei.UseMnemonic = False
        '
        'lbl08
        '
        Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.White
        Me.lbl08.ItemHeadline = True
        Me.lbl08.Location = New System.Drawing.Point(22, 379)
        Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.Size = New System.Drawing.Size(160, 32)
        Me.lbl08.TabIndex = 11
        Me.lbl08.Text = "選手登録"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl08.UseMnemonic = False
        '
        'lbl09
        '
        Me.lbl09.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl09.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl09.ForeColor = System.Drawing.Color.White
        Me.lbl09.ItemHeadline = True
        Me.lbl09.Location = New System.Drawing.Point(22, 425)
        Me.lbl09.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl09.Name = "lbl09"
        Me.lbl09.Size = New System.Drawing.Size(160, 32)
        Me.lbl09.TabIndex = 10
        Me.lbl09.Text = "試合情報"
        Me.lbl09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl09.UseMnemonic = False
        '
        'lbl07
        '
        Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.White
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(22, 333)
        Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(160, 32)
        Me.lbl07.TabIndex = 9
        Me.lbl07.Text = "チーム登録"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl07.UseMnemonic = False
        '
        'lbl06
        '
        Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.White
        Me.lbl06.ItemHeadline = True
        Me.lbl06.Location = New System.Drawing.Point(22, 287)
        Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(160, 32)
        Me.lbl06.TabIndex = 8
        Me.lbl06.Text = "審判・記録・放送員"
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
        Me.lbl05.Location = New System.Drawing.Point(22, 241)
        Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(160, 32)
        Me.lbl05.TabIndex = 7
        Me.lbl05.Text = "会場登録"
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
        Me.lbl04.Location = New System.Drawing.Point(22, 195)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(160, 32)
        Me.lbl04.TabIndex = 6
        Me.lbl04.Text = "規定投球回数"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(22, 149)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(160, 32)
        Me.lbl03.TabIndex = 5
        Me.lbl03.Text = "規定打席数"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(22, 103)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(160, 32)
        Me.lbl02.TabIndex = 4
        Me.lbl02.Text = "規定試合数"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(22, 40)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(160, 32)
        Me.lbl01.TabIndex = 3
        Me.lbl01.Text = "大会名"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'SBV001
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(932, 571)
        Me.Controls.Add(Me.FxPanel1)
        Me.Name = "SBV001"
        Me.Controls.SetChildIndex(Me.FxPanel1, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.FxPanel1.ResumeLayout(False)
        Me.FxPanel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FxPanel1 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lblTaikaimei As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl08 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl09 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl07 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl06 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl04 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl03 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkiteiininng As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkiteidasekisu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkiteisiaisu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl17 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl16 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl15 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl14 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl13 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl12 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl10 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblshiaisu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblsensyusu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblteamsu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblshinpansu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblkaijyosu As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxPanel2 As NC.Fx.Windows.Forms.FxPanel

End Class
