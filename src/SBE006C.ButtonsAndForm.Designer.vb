Partial Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()

        Dim _itemFocus As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl

        '
        'txt01
        '
        Me.txt01.Size = New System.Drawing.Size(662, 22)
        Me.txt01.TabIndex = 1
        '
        'lbl15
        '
        Me.lbl15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl15.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl15.ForeColor = System.Drawing.Color.White
        Me.lbl15.ItemHeadline = True
        Me.lbl15.Location = New System.Drawing.Point(0, 5)
        Me.lbl15.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl15.Name = "lbl15"
        Me.lbl15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl15.Size = New System.Drawing.Size(140, 22)
        Me.lbl15.TabIndex = 0
        Me.lbl15.Tag = "title"
        Me.lbl15.Text = "戦評タイトル"
        Me.lbl15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl15.UseMnemonic = False
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.txt03)
        Me.pnl06.Controls.Add(Me.txt02)
        Me.pnl06.Controls.Add(Me.pnl08)
        Me.pnl06.Controls.Add(Me.pnl07)
        Me.pnl06.Controls.Add(Me.pnl09)
        Me.pnl06.Location = New System.Drawing.Point(9, 622)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(994, 45)
        Me.pnl06.TabIndex = 1
        '
        'txt03
        '
        Me.txt03.AcceptsReturn = True
        Me.txt03.AcceptsTab = True
        Me.txt03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt03.Location = New System.Drawing.Point(589, 23)
        Me.txt03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt03.Multiline = True
        Me.txt03.Name = "txt03"
        Me.txt03.Size = New System.Drawing.Size(27, 19)
        Me.txt03.TabIndex = 4
        Me.txt03.Visible = False
        '
        'txt02
        '
        Me.txt02.AcceptsReturn = True
        Me.txt02.AcceptsTab = True
        Me.txt02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt02.Location = New System.Drawing.Point(589, 5)
        Me.txt02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt02.Multiline = True
        Me.txt02.Name = "txt02"
        Me.txt02.Size = New System.Drawing.Size(27, 19)
        Me.txt02.TabIndex = 1
        Me.txt02.Visible = False
        '
        'pnl08
        '
        Me.pnl08.Controls.Add(Me.btnBack)
        Me.pnl08.Controls.Add(Me.btnDelete)
        Me.pnl08.Controls.Add(Me.btnModify)
        Me.pnl08.Controls.Add(Me.btnAdd)
        Me.pnl08.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl08.Location = New System.Drawing.Point(599, 0)
        Me.pnl08.Name = "pnl08"
        Me.pnl08.Size = New System.Drawing.Size(375, 45)
        Me.pnl08.TabIndex = 2
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(281, 10)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(81, 23)
        Me.btnBack.TabIndex = 4
        Me.btnBack.Text = "終了(F12)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(200, 10)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 3
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(119, 10)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 2
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(38, 10)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 1
        Me.btnAdd.Text = "登録(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnl07
        '
        Me.pnl07.Controls.Add(Me.btnPrint)
        Me.pnl07.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl07.Location = New System.Drawing.Point(0, 0)
        Me.pnl07.Name = "pnl07"
        Me.pnl07.Size = New System.Drawing.Size(94, 45)
        Me.pnl07.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(6, 10)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Text = "印刷(F1)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'pnl09
        '
        Me.pnl09.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl09.Location = New System.Drawing.Point(974, 0)
        Me.pnl09.Name = "pnl09"
        Me.pnl09.Size = New System.Drawing.Size(20, 45)
        Me.pnl09.TabIndex = 3
        '
        '_itemFocus
        '
        _itemFocus.Target = Me.pnl01
        Me.Body.Controls.Add(_itemFocus)

        Me.Body.DefaultFocus = Me.spd01
        '
        'SBE006C
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1018, 730)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE006C"
        Me.Text = "Form11"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.tab01.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.pnl05.PerformLayout()
        Me.pnl06.ResumeLayout(False)
        Me.pnl06.PerformLayout()
        Me.pnl08.ResumeLayout(False)
        Me.pnl07.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
