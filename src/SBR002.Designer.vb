<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SBR002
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
        Dim NoColumn3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim NoColumn2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim TodofukenColumn As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim Team_CDColumn As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim Dummy As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl
        Dim RowHeader As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ListOfMember_TODOFUKEN As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim TodofukenHeader As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Team_CDHeader As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim Team_NMHeader As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim RankHeader As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim RecordNumber As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ListOfMember_TEAM_CD As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ListOfMember_TEAM_NM As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ListOfMember_RANK As NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim DummyRow As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim ListOfMember_Dummy As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        RowHeader = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        TodofukenHeader = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Team_CDHeader = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Team_NMHeader = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        RankHeader = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        RecordNumber = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        ListOfMember_TEAM_CD = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        ListOfMember_TEAM_NM = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        ListOfMember_RANK = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        ListOfMember_TODOFUKEN = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        FxBodyControl1 = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel()
        Me.cmbPrintOrder = New NC.Fx.Windows.Forms.FxComboBox()
        Me.btnAllSelect = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 24)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1016, 680)
        Me.pnl01.TabIndex = 0
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.FxLabel1)
        Me.pnl03.Controls.Add(Me.cmbPrintOrder)
        Me.pnl03.Controls.Add(Me.btnAllSelect)
        Me.pnl03.Controls.Add(Me.pnl05)
        Me.pnl03.Location = New System.Drawing.Point(9, 622)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(994, 45)
        Me.pnl03.TabIndex = 1
        '
        'FxLabel1
        '
        Me.FxLabel1.AutoSize = True
        Me.FxLabel1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(9, 15)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(46, 13)
        Me.FxLabel1.TabIndex = 3
        Me.FxLabel1.Text = "印刷順"
        Me.FxLabel1.UseMnemonic = False
        '
        'cmbPrintOrder
        '
        Me.cmbPrintOrder.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbPrintOrder.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbPrintOrder.FormattingEnabled = True
        Me.cmbPrintOrder.Items.AddRange(New Object() {"登録順", "背番号順", "仮名名称順", "通算成績番号順"})
        Me.cmbPrintOrder.Location = New System.Drawing.Point(61, 10)
        Me.cmbPrintOrder.Name = "cmbPrintOrder"
        Me.cmbPrintOrder.Size = New System.Drawing.Size(121, 20)
        Me.cmbPrintOrder.TabIndex = 2
        '
        'btnAllSelect
        '
        Me.btnAllSelect.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAllSelect.Location = New System.Drawing.Point(504, 10)
        Me.btnAllSelect.Name = "btnAllSelect"
        Me.btnAllSelect.Size = New System.Drawing.Size(75, 23)
        Me.btnAllSelect.TabIndex = 1
        Me.btnAllSelect.Text = "全選択"
        Me.btnAllSelect.UseVisualStyleBackColor = True
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btnPrint)
        Me.pnl05.Controls.Add(Me.btnClose)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl05.Location = New System.Drawing.Point(585, 0)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(409, 45)
        Me.pnl05.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(248, 10)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(75, 23)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Text = "印刷(F8)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnClose.Location = New System.Drawing.Point(329, 10)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(994, 658)
        Me.pnl02.TabIndex = 0
        '
        'spd01
        '
        Me.spd01.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        NoColumn3.Lock = True
        NoColumn3.Width = 30
        NoColumn2.Lock = True
        NoColumn2.Width = 83
        TodofukenColumn.Lock = True
        TodofukenColumn.Width = 260
        Team_CDColumn.Lock = True
        Team_CDColumn.Width = 160
        Dummy.Lock = True
        Me.spd01.Columns.Add(NoColumn3)
        Me.spd01.Columns.Add(NoColumn2)
        Me.spd01.Columns.Add(TodofukenColumn)
        Me.spd01.Columns.Add(Team_CDColumn)
        Me.spd01.Columns.Add(Dummy)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 583
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 569)
        Me.spd01.HorizontalScroll.Maximum = 583
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(946, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 10)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        DummyRow.Height = 23
        DummyRow.Lock = True
        ListOfMember_Dummy.Lock = True
        Me.spd01.Rows.Add(DummyRow)
        Me.spd01.Rows.Add(ListOfMember_Dummy)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Multi
        RowHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        RowHeader.Column = 0
        RowHeader.ForeColor = System.Drawing.Color.White
        RowHeader.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        RowHeader.Row = 0
        RowHeader.Text = "NO"
        RowHeader.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        TodofukenHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        TodofukenHeader.Column = 1
        TodofukenHeader.ForeColor = System.Drawing.Color.White
        TodofukenHeader.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        TodofukenHeader.Row = 0
        TodofukenHeader.Text = "チーム番号"
        TodofukenHeader.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Team_CDHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Team_CDHeader.Column = 2
        Team_CDHeader.ForeColor = System.Drawing.Color.White
        Team_CDHeader.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Team_CDHeader.Row = 0
        Team_CDHeader.Text = "チーム名"
        Team_CDHeader.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Team_NMHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Team_NMHeader.Column = 4
        Team_NMHeader.ForeColor = System.Drawing.Color.White
        Team_NMHeader.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        Team_NMHeader.Row = 0
        Team_NMHeader.Text = "順位"
        Team_NMHeader.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        RankHeader.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        RankHeader.Column = 3
        RankHeader.ForeColor = System.Drawing.Color.White
        RankHeader.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        RankHeader.Row = 0
        RankHeader.Text = "都道府県"
        RankHeader.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        RecordNumber.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        RecordNumber.Column = 0
        RecordNumber.ForeColor = System.Drawing.Color.White
        RecordNumber.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        RecordNumber.MappingName = "NO"
        RecordNumber.Row = 1
        RecordNumber.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        ListOfMember_TEAM_CD.Column = 1
        ListOfMember_TEAM_CD.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        ListOfMember_TEAM_CD.MappingName = "TEAM_CD"
        ListOfMember_TEAM_CD.Row = 1
        ListOfMember_TEAM_CD.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        ListOfMember_TEAM_NM.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        ListOfMember_TEAM_NM.Column = 2
        ListOfMember_TEAM_NM.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        ListOfMember_TEAM_NM.MappingName = "TEAM_NM"
        ListOfMember_TEAM_NM.Row = 1
        ListOfMember_TEAM_NM.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        ListOfMember_RANK.Column = 4
        ListOfMember_RANK.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        ListOfMember_RANK.MappingName = "RANK"
        ListOfMember_RANK.Row = 1
        ListOfMember_RANK.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        ListOfMember_TODOFUKEN.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        ListOfMember_TODOFUKEN.Column = 3
        ListOfMember_TODOFUKEN.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        ListOfMember_TODOFUKEN.MappingName = "TODOFUKEN"
        ListOfMember_TODOFUKEN.Row = 1
        ListOfMember_TODOFUKEN.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(RowHeader)
        Me.spd01.SettingCells.Add(TodofukenHeader)
        Me.spd01.SettingCells.Add(Team_CDHeader)
        Me.spd01.SettingCells.Add(Team_NMHeader)
        Me.spd01.SettingCells.Add(RankHeader)
        Me.spd01.SettingCells.Add(RecordNumber)
        Me.spd01.SettingCells.Add(ListOfMember_TEAM_CD)
        Me.spd01.SettingCells.Add(ListOfMember_TEAM_NM)
        Me.spd01.SettingCells.Add(ListOfMember_RANK)
        Me.spd01.SettingCells.Add(ListOfMember_TODOFUKEN)
        Me.spd01.Size = New System.Drawing.Size(967, 590)
        Me.spd01.TabIndex = 0
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(946, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 569)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.spd01
        '
        'SBR002
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1016, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBR002"
        Me.Text = "選手名印刷"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl03.PerformLayout()
        Me.pnl05.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pnl03 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents pnl02 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents spd01 As NC.Fx.Windows.Forms.FxSpread.FxSpread
    Friend WithEvents pnl01 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents Body As NC.Fx.Windows.Forms.FxBody
    Friend WithEvents pnl05 As NC.Fx.Windows.Forms.FxPanel
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnClose As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnAllSelect As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents cmbPrintOrder As NC.Fx.Windows.Forms.FxComboBox
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
End Class
