Partial Public Class SBE020
    Inherits NCCommonLib.AbsInputForm


    '''<summary>
    '''デザイナー サポートに必要なメソッドです。
    '''このメソッドの内容をコード エディターで変更しないでください。
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SBE020))
        '
        'cmbPInning2
        '
        Me.cmbPInning2.FormattingEnabled = True
        Me.cmbPInning2.ImeMode = System.Windows.Forms.ImeMode.Hiragana
        Me.cmbPInning2.Location = New System.Drawing.Point(95, 94)
        Me.cmbPInning2.Name = "cmbPInning2"
        Me.cmbPInning2.Size = New System.Drawing.Size(66, 23)
        Me.cmbPInning2.TabIndex = 4
        '
        'btnPitcherRecord
        '
        Me.btnPitcherRecord.Location = New System.Drawing.Point(3, 231)
        Me.btnPitcherRecord.Name = "btnPitcherRecord"
        Me.btnPitcherRecord.Size = New System.Drawing.Size(90, 24)
        Me.btnPitcherRecord.TabIndex = 14
        Me.btnPitcherRecord.Text = "投手成績更新"
        Me.btnPitcherRecord.UseVisualStyleBackColor = True
        '
        'FxPanel2
        '
        Me.FxPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FxPanel2.Controls.Add(Me.Panel3)
        Me.FxPanel2.Controls.Add(Me.FxPanel3)
        Me.FxPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FxPanel2.Location = New System.Drawing.Point(0, 617)
        Me.FxPanel2.Name = "FxPanel2"
        Me.FxPanel2.Size = New System.Drawing.Size(1262, 36)
        Me.FxPanel2.TabIndex = 57
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.btnPre)
        Me.Panel3.Controls.Add(Me.BtnEXCEL)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Left
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(211, 36)
        Me.Panel3.TabIndex = 4
        '
        'btnPre
        '
        Me.btnPre.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPre.Location = New System.Drawing.Point(9, 6)
        Me.btnPre.Name = "btnPre"
        Me.btnPre.Size = New System.Drawing.Size(75, 23)
        Me.btnPre.TabIndex = 0
        Me.btnPre.TabStop = False
        Me.btnPre.Text = "プレビュー"
        Me.btnPre.UseVisualStyleBackColor = True
        '
        'BtnEXCEL
        '
        Me.BtnEXCEL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BtnEXCEL.Location = New System.Drawing.Point(106, 6)
        Me.BtnEXCEL.Name = "BtnEXCEL"
        Me.BtnEXCEL.Size = New System.Drawing.Size(75, 23)
        Me.BtnEXCEL.TabIndex = 3
        Me.BtnEXCEL.TabStop = False
        Me.BtnEXCEL.Text = "EXCEL出力"
        Me.BtnEXCEL.UseVisualStyleBackColor = True
        '
        'FxPanel3
        '
        Me.FxPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FxPanel3.Controls.Add(Me.btnDelete)
        Me.FxPanel3.Controls.Add(Me.btnCancel)
        Me.FxPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.FxPanel3.Location = New System.Drawing.Point(914, 0)
        Me.FxPanel3.Name = "FxPanel3"
        Me.FxPanel3.Size = New System.Drawing.Size(348, 36)
        Me.FxPanel3.TabIndex = 0
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(178, 6)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 7
        Me.btnDelete.TabStop = False
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(267, 6)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(75, 23)
        Me.btnCancel.TabIndex = 2
        Me.btnCancel.TabStop = False
        Me.btnCancel.Text = "終了(F12)"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.btnPre
        '
        'pnl04
        '
        Me.pnl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.pnl04.Controls.Add(Me.btnAdd)
        Me.pnl04.Controls.Add(Me.btnModify)
        Me.pnl04.Controls.Add(Me.btnClose)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl04.Location = New System.Drawing.Point(728, 0)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(246, 45)
        Me.pnl04.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(6, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "登録(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(87, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 1
        Me.btnModify.Text = "修正(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(168, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 2
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'SBE020
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1284, 762)
        Me.Controls.Add(Me.pnl01)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "SBE020"
        Me.Text = "Form2"
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.pnl01.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel1.PerformLayout()
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.SplitContainer3.Panel1.ResumeLayout(False)
        Me.SplitContainer3.Panel2.ResumeLayout(False)
        Me.SplitContainer3.ResumeLayout(False)
        Me.SplitContainer4.Panel1.ResumeLayout(False)
        Me.SplitContainer4.Panel2.ResumeLayout(False)
        Me.SplitContainer4.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer6.Panel1.ResumeLayout(False)
        Me.SplitContainer6.Panel2.ResumeLayout(False)
        Me.SplitContainer6.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.SplitContainer7.Panel1.ResumeLayout(False)
        Me.SplitContainer7.Panel2.ResumeLayout(False)
        Me.SplitContainer7.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.SplitContainer5.Panel1.ResumeLayout(False)
        Me.SplitContainer5.Panel2.ResumeLayout(False)
        Me.SplitContainer5.ResumeLayout(False)
        Me.GrpBatter.ResumeLayout(False)
        Me.GrpBatter.PerformLayout()
        Me.GrpBatterRecord.ResumeLayout(False)
        Me.GrpBatterRecord.PerformLayout()
        Me.Battinggrp.ResumeLayout(False)
        Me.Battinggrp.PerformLayout()
        Me.GrpPitcherRecord.ResumeLayout(False)
        Me.GrpPitcherRecord.PerformLayout()
        Me.FxPanel2.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.FxPanel3.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
