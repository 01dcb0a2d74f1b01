<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBR016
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnKonkai = New NC.Fx.Windows.Forms.FxButton
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.btnNew = New NC.Fx.Windows.Forms.FxButton
        Me.btnxls = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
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
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(12, 12)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(380, 21)
        Me.lbl01.TabIndex = 10
        Me.lbl01.Text = "今回の記録"
        Me.lbl01.UseMnemonic = False
        Me.lbl01.Value = "今回の記録"
        '
        'btnKonkai
        '
        Me.btnKonkai.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnKonkai.Location = New System.Drawing.Point(12, 40)
        Me.btnKonkai.Name = "btnKonkai"
        Me.btnKonkai.Size = New System.Drawing.Size(180, 29)
        Me.btnKonkai.TabIndex = 0
        Me.btnKonkai.Text = "今回の記録印刷(F1)"
        Me.btnKonkai.UseVisualStyleBackColor = True
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(12, 86)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(380, 21)
        Me.lbl02.TabIndex = 11
        Me.lbl02.Text = "新記録"
        Me.lbl02.UseMnemonic = False
        Me.lbl02.Value = "新記録"
        '
        'btnNew
        '
        Me.btnNew.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnNew.Location = New System.Drawing.Point(12, 114)
        Me.btnNew.Name = "btnNew"
        Me.btnNew.Size = New System.Drawing.Size(180, 29)
        Me.btnNew.TabIndex = 1
        Me.btnNew.Text = "新記録印刷(F3)"
        Me.btnNew.UseVisualStyleBackColor = True
        '
        'btnxls
        '
        Me.btnxls.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnxls.Location = New System.Drawing.Point(212, 114)
        Me.btnxls.Name = "btnxls"
        Me.btnxls.Size = New System.Drawing.Size(180, 29)
        Me.btnxls.TabIndex = 2
        Me.btnxls.Text = "新記録Excel出力(F8)"
        Me.btnxls.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnClose.Location = New System.Drawing.Point(292, 168)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 29)
        Me.btnClose.TabIndex = 3
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl01
        '
        Me.pnl01.Controls.Add(Me.lbl01)
        Me.pnl01.Controls.Add(Me.btnKonkai)
        Me.pnl01.Controls.Add(Me.lbl02)
        Me.pnl01.Controls.Add(Me.btnNew)
        Me.pnl01.Controls.Add(Me.btnxls)
        Me.pnl01.Controls.Add(Me.btnClose)
        Me.pnl01.Location = New System.Drawing.Point(0, 27)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Size = New System.Drawing.Size(405, 210)
        Me.pnl01.TabIndex = 0
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.btnKonkai
        '
        'SBR016
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(405, 240)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "SBR016"
        Me.Text = "大会記録の印刷"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnKonkai As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents lbl02 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnNew As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnxls As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
End Class
