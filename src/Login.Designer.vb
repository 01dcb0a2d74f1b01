<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Login
    Inherits NCCommonLib.AbsInputForm

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox
        Me.rbt02 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rbt01 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.cmd01 = New NC.Fx.Windows.Forms.FxButton
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxGroupBox1.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Size = New System.Drawing.Size(100, 20)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(100, 20)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(100, 20)
        '
        'txtMyteam
        '
        Me.txtMyteam.Size = New System.Drawing.Size(100, 20)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Size = New System.Drawing.Size(100, 20)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Size = New System.Drawing.Size(100, 20)
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.Controls.Add(Me.txt01)
        Me.FxGroupBox1.Controls.Add(Me.cmb01)
        Me.FxGroupBox1.Controls.Add(Me.rbt02)
        Me.FxGroupBox1.Controls.Add(Me.rbt01)
        Me.FxGroupBox1.ForeColor = System.Drawing.Color.Blue
        Me.FxGroupBox1.Location = New System.Drawing.Point(14, 12)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Size = New System.Drawing.Size(434, 108)
        Me.FxGroupBox1.TabIndex = 0
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "処理の選択"
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.Location = New System.Drawing.Point(138, 29)
        Me.txt01.Multiline = True
        Me.txt01.Name = "txt01"
        Me.txt01.ReadOnly = True
        Me.txt01.Size = New System.Drawing.Size(287, 34)
        Me.txt01.TabIndex = 1
        '
        'cmb01
        '
        Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.0!)
        Me.cmb01.FormattingEnabled = True
        Me.cmb01.Location = New System.Drawing.Point(138, 73)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(250, 22)
        Me.cmb01.TabIndex = 3
        '
        'rbt02
        '
        Me.rbt02.AutoSize = True
        Me.rbt02.DefaultValue = "1"
        Me.rbt02.Location = New System.Drawing.Point(23, 74)
        Me.rbt02.Name = "rbt02"
        Me.rbt02.Size = New System.Drawing.Size(109, 17)
        Me.rbt02.TabIndex = 2
        Me.rbt02.TabStop = True
        Me.rbt02.Text = "自チーム専用"
        Me.rbt02.UseVisualStyleBackColor = True
        '
        'rbt01
        '
        Me.rbt01.AutoSize = True
        Me.rbt01.DefaultValue = "0"
        Me.rbt01.Location = New System.Drawing.Point(23, 30)
        Me.rbt01.Name = "rbt01"
        Me.rbt01.Size = New System.Drawing.Size(95, 17)
        Me.rbt01.TabIndex = 0
        Me.rbt01.TabStop = True
        Me.rbt01.Text = "一般大会用"
        Me.rbt01.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btn01.Location = New System.Drawing.Point(272, 129)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(84, 23)
        Me.btn01.TabIndex = 1
        Me.btn01.Text = "OK(F9)"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.0!)
        Me.btnClose.Location = New System.Drawing.Point(362, 129)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "ｷｬﾝｾﾙ(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.cmd01)
        Me.pnl01.Controls.Add(Me.lbl01)
        Me.pnl01.Controls.Add(Me.FxGroupBox1)
        Me.pnl01.Controls.Add(Me.btnClose)
        Me.pnl01.Controls.Add(Me.btn01)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(467, 157)
        Me.pnl01.TabIndex = 3
        '
        'cmd01
        '
        Me.cmd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd01.Location = New System.Drawing.Point(37, 126)
        Me.cmd01.Name = "cmd01"
        Me.cmd01.Size = New System.Drawing.Size(95, 20)
        Me.cmd01.TabIndex = 35
        Me.cmd01.Text = "DB最適化"
        Me.cmd01.UseVisualStyleBackColor = True
        '
        'lbl01
        '
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.Red
        Me.lbl01.Location = New System.Drawing.Point(231, 117)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(217, 35)
        Me.lbl01.TabIndex = 4
        Me.lbl01.Text = "ﾃﾞｰﾀﾍﾞｰｽ最適化中です。"
        Me.lbl01.UseMnemonic = False
        Me.lbl01.Value = "ﾃﾞｰﾀﾍﾞｰｽ最適化中です。"
        '
        'Login
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(467, 205)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HelpButton = False
        Me.Name = "Login"
        Me.ShowInTaskbar = True
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.FxGroupBox1.ResumeLayout(False)
        Me.FxGroupBox1.PerformLayout()
        Me.pnl01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents FxGroupBox1 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rbt02 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rbt01 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents cmb01 As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents cmd01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel

End Class
