<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBP004
    Inherits NC.Fx.Windows.Forms.FxForm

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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(SBP004))
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxLabel11 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.lblGyoErr = New NC.Fx.Windows.Forms.FxLabel
        Me.lblNOKORIErr = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.lblGyo = New NC.Fx.Windows.Forms.FxLabel
        Me.lblNOKORI = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl04)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 0)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(855, 204)
        Me.pnl01.TabIndex = 0
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.txt01)
        Me.pnl02.Controls.Add(Me.pnl03)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Padding = New System.Windows.Forms.Padding(10, 4, 10, 4)
        Me.pnl02.Size = New System.Drawing.Size(832, 96)
        Me.pnl02.TabIndex = 0
        '
        'txt01
        '
        Me.txt01.AcceptsReturn = True
        Me.txt01.AllowShiftJisOnly = False
        Me.txt01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txt01.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Sentence
        Me.txt01.Location = New System.Drawing.Point(10, 29)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Multiline = True
        Me.txt01.Name = "txt01"
        Me.txt01.PermitType = NC.Fx.Windows.Forms.EditControl.PermitTypeArgs.All
        Me.txt01.Size = New System.Drawing.Size(808, 59)
        Me.txt01.TabIndex = 1
        Me.txt01.Text = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        Me.txt01.Value = "１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０１２３４５６７８９０"
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.FxLabel11)
        Me.pnl03.Controls.Add(Me.lbl01)
        Me.pnl03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl03.Location = New System.Drawing.Point(10, 4)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(808, 25)
        Me.pnl03.TabIndex = 0
        '
        'FxLabel11
        '
        Me.FxLabel11.BackColor = System.Drawing.Color.White
        Me.FxLabel11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel11.ForeColor = System.Drawing.Color.Red
        Me.FxLabel11.ItemHeadline = True
        Me.FxLabel11.Location = New System.Drawing.Point(272, 1)
        Me.FxLabel11.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel11.Name = "FxLabel11"
        Me.FxLabel11.Size = New System.Drawing.Size(303, 20)
        Me.FxLabel11.TabIndex = 13
        Me.FxLabel11.Tag = ""
        Me.FxLabel11.Text = "【Ctrl】＋【Enter】 で改行します。"
        Me.FxLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.FxLabel11.UseMnemonic = False
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(0, 0)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl01.Size = New System.Drawing.Size(130, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = ""
        Me.lbl01.Text = "特記事項"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.lblGyoErr)
        Me.pnl04.Controls.Add(Me.lblNOKORIErr)
        Me.pnl04.Controls.Add(Me.FxLabel2)
        Me.pnl04.Controls.Add(Me.lblGyo)
        Me.pnl04.Controls.Add(Me.lblNOKORI)
        Me.pnl04.Controls.Add(Me.FxLabel1)
        Me.pnl04.Controls.Add(Me.pnl05)
        Me.pnl04.Location = New System.Drawing.Point(10, 111)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(827, 87)
        Me.pnl04.TabIndex = 1
        '
        'lblGyoErr
        '
        Me.lblGyoErr.BackColor = System.Drawing.Color.White
        Me.lblGyoErr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoErr.ForeColor = System.Drawing.Color.Red
        Me.lblGyoErr.ItemHeadline = True
        Me.lblGyoErr.Location = New System.Drawing.Point(165, 45)
        Me.lblGyoErr.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblGyoErr.Name = "lblGyoErr"
        Me.lblGyoErr.Size = New System.Drawing.Size(244, 30)
        Me.lblGyoErr.TabIndex = 19
        Me.lblGyoErr.Tag = ""
        Me.lblGyoErr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGyoErr.UseMnemonic = False
        '
        'lblNOKORIErr
        '
        Me.lblNOKORIErr.BackColor = System.Drawing.Color.White
        Me.lblNOKORIErr.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNOKORIErr.ForeColor = System.Drawing.Color.Red
        Me.lblNOKORIErr.ItemHeadline = True
        Me.lblNOKORIErr.Location = New System.Drawing.Point(165, 10)
        Me.lblNOKORIErr.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblNOKORIErr.Name = "lblNOKORIErr"
        Me.lblNOKORIErr.Size = New System.Drawing.Size(244, 30)
        Me.lblNOKORIErr.TabIndex = 18
        Me.lblNOKORIErr.Tag = ""
        Me.lblNOKORIErr.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblNOKORIErr.UseMnemonic = False
        '
        'FxLabel2
        '
        Me.FxLabel2.BackColor = System.Drawing.Color.White
        Me.FxLabel2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel2.ForeColor = System.Drawing.Color.Red
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(7, 45)
        Me.FxLabel2.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(59, 30)
        Me.FxLabel2.TabIndex = 17
        Me.FxLabel2.Tag = ""
        Me.FxLabel2.Text = "行数："
        Me.FxLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel2.UseMnemonic = False
        '
        'lblGyo
        '
        Me.lblGyo.BackColor = System.Drawing.Color.White
        Me.lblGyo.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyo.ForeColor = System.Drawing.Color.Red
        Me.lblGyo.ItemHeadline = True
        Me.lblGyo.Location = New System.Drawing.Point(70, 45)
        Me.lblGyo.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblGyo.Name = "lblGyo"
        Me.lblGyo.Size = New System.Drawing.Size(69, 30)
        Me.lblGyo.TabIndex = 16
        Me.lblGyo.Tag = ""
        Me.lblGyo.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblGyo.UseMnemonic = False
        '
        'lblNOKORI
        '
        Me.lblNOKORI.BackColor = System.Drawing.Color.White
        Me.lblNOKORI.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblNOKORI.ForeColor = System.Drawing.Color.Red
        Me.lblNOKORI.ItemHeadline = True
        Me.lblNOKORI.Location = New System.Drawing.Point(70, 10)
        Me.lblNOKORI.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lblNOKORI.Name = "lblNOKORI"
        Me.lblNOKORI.Size = New System.Drawing.Size(69, 30)
        Me.lblNOKORI.TabIndex = 15
        Me.lblNOKORI.Tag = ""
        Me.lblNOKORI.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblNOKORI.UseMnemonic = False
        '
        'FxLabel1
        '
        Me.FxLabel1.BackColor = System.Drawing.Color.White
        Me.FxLabel1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.Red
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(6, 10)
        Me.FxLabel1.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(60, 30)
        Me.FxLabel1.TabIndex = 14
        Me.FxLabel1.Tag = ""
        Me.FxLabel1.Text = "文字数："
        Me.FxLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.FxLabel1.UseMnemonic = False
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btn02)
        Me.pnl05.Controls.Add(Me.btn01)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl05.Location = New System.Drawing.Point(598, 0)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(229, 87)
        Me.pnl05.TabIndex = 0
        '
        'btn02
        '
        Me.btn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn02.Location = New System.Drawing.Point(28, 10)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(112, 23)
        Me.btn02.TabIndex = 0
        Me.btn02.Text = "前画面に戻る(F5)"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn01.Location = New System.Drawing.Point(146, 10)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(75, 23)
        Me.btn01.TabIndex = 1
        Me.btn01.Text = "登録(F9)"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.txt01
        Me.Body.VerifyTrigger = Me.btn01
        '
        'SBP004
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(855, 204)
        Me.Controls.Add(Me.pnl01)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "SBP004"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.pnl01.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.pnl03.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents txt01 As NC.Fx.Windows.Forms.FxTextBox
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents lbl01 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents pnl04 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btn02 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btn01 As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel11 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblNOKORI As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblGyo As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblNOKORIErr As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lblGyoErr As NC.Fx.Windows.Forms.FxLabel
End Class
