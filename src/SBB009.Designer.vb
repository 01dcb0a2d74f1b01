<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBB009
    Inherits NCCommonLib.AbsInputForm

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.FxGroupBox1 = New NC.Fx.Windows.Forms.FxGroupBox
        Me.rdo01 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.rdo02 = New NC.Fx.Windows.Forms.FxRadioButton
        Me.cmd01 = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.FxGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.Size = New System.Drawing.Size(100, 21)
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.Size = New System.Drawing.Size(100, 21)
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.Size = New System.Drawing.Size(100, 21)
        '
        'txtMyteam
        '
        Me.txtMyteam.Size = New System.Drawing.Size(100, 21)
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.Size = New System.Drawing.Size(100, 21)
        '
        'txtGameStyle
        '
        Me.txtGameStyle.Size = New System.Drawing.Size(100, 21)
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.FxLabel1.ForeColor = System.Drawing.Color.White
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(15, 15)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(140, 21)
        Me.FxLabel1.TabIndex = 10
        Me.FxLabel1.Text = "未処理の履歴"
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel1.UseMnemonic = False
        '
        'lbl01
        '
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Location = New System.Drawing.Point(161, 15)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(120, 21)
        Me.lbl01.TabIndex = 11
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl01.UseMnemonic = False
        '
        'btn01
        '
        Me.btn01.Location = New System.Drawing.Point(15, 160)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(180, 27)
        Me.btn01.TabIndex = 4
        Me.btn01.Text = "通算成績番号の編集"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'FxGroupBox1
        '
        Me.FxGroupBox1.Controls.Add(Me.rdo01)
        Me.FxGroupBox1.Controls.Add(Me.rdo02)
        Me.FxGroupBox1.Location = New System.Drawing.Point(15, 48)
        Me.FxGroupBox1.Name = "FxGroupBox1"
        Me.FxGroupBox1.Size = New System.Drawing.Size(674, 95)
        Me.FxGroupBox1.TabIndex = 0
        Me.FxGroupBox1.TabStop = False
        Me.FxGroupBox1.Text = "処理を選択してください"
        '
        'rdo01
        '
        Me.rdo01.AutoSize = True
        Me.rdo01.DefaultValue = "0"
        Me.rdo01.Checked = True
        Me.rdo01.TabStop = True
        Me.rdo01.Location = New System.Drawing.Point(39, 26)
        Me.rdo01.Name = "rdo01"
        Me.rdo01.Size = New System.Drawing.Size(320, 18)
        Me.rdo01.TabIndex = 0
        Me.rdo01.Text = "通算成績の作成（選手成績から作り直す）"
        Me.rdo01.UseVisualStyleBackColor = True
        '
        'rdo02
        '
        Me.rdo02.AutoSize = True
        Me.rdo02.DefaultValue = "0"
        Me.rdo02.Location = New System.Drawing.Point(39, 58)
        Me.rdo02.Name = "rdo02"
        Me.rdo02.Size = New System.Drawing.Size(320, 18)
        Me.rdo02.TabIndex = 1
        Me.rdo02.TabStop = True
        Me.rdo02.Text = "通算成績履歴の反映（未処理の変更）"
        Me.rdo02.UseVisualStyleBackColor = True
        '
        'cmd01
        '
        Me.cmd01.Location = New System.Drawing.Point(508, 200)
        Me.cmd01.Name = "cmd01"
        Me.cmd01.Size = New System.Drawing.Size(85, 27)
        Me.cmd01.TabIndex = 2
        Me.cmd01.Text = "実行(F10)"
        Me.cmd01.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(604, 200)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(85, 27)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl01
        '
        Me.pnl01.Controls.Add(Me.FxLabel1)
        Me.pnl01.Controls.Add(Me.lbl01)
        Me.pnl01.Controls.Add(Me.btn01)
        Me.pnl01.Controls.Add(Me.FxGroupBox1)
        Me.pnl01.Controls.Add(Me.cmd01)
        Me.pnl01.Controls.Add(Me.btnClose)
        Me.pnl01.Location = New System.Drawing.Point(0, 27)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(705, 240)
        Me.pnl01.TabIndex = 0
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.rdo01
        '
        'SBB009
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(705, 270)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "SBB009"
        Me.Text = "通算成績情報作成"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.FxGroupBox1.ResumeLayout(False)
        Me.FxGroupBox1.PerformLayout()
        Me.pnl01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxGroupBox1 As NC.Fx.Windows.Forms.FxGroupBox
    Friend WithEvents rdo01 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents rdo02 As NC.Fx.Windows.Forms.FxRadioButton
    Friend WithEvents cmd01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
End Class
