Partial Class SBE006B
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FpColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement25 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement26 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement27 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement28 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement29 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpColumnElement30 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FpSheet1_Row1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FpSheet1_Row2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.cmb01 = New NC.Fx.Windows.Forms.FxComboBox
        Me.btn13 = New NC.Fx.Windows.Forms.FxButton
        Me.tab01 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.spd03 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.pnl07 = New NC.Fx.Windows.Forms.FxPanel
        Me.btn06 = New NC.Fx.Windows.Forms.FxButton
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnInputDajun = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.spd04 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.pnl09 = New NC.Fx.Windows.Forms.FxPanel
        Me.btn12 = New NC.Fx.Windows.Forms.FxButton
        Me.btn09 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl08 = New NC.Fx.Windows.Forms.FxPanel
        Me.btn07 = New NC.Fx.Windows.Forms.FxButton
        Me.btn08 = New NC.Fx.Windows.Forms.FxButton
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton
        Me.btn11 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.pnl10 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnDispKei = New NC.Fx.Windows.Forms.FxButton
        Me.pnl11 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton
        Me.btnBack = New NC.Fx.Windows.Forms.FxButton
        Me.Header = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl05.SuspendLayout()
        Me.tab01.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.pnl07.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnl09.SuspendLayout()
        Me.pnl08.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.pnl10.SuspendLayout()
        Me.pnl11.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.TabIndex = 4
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.TabIndex = 5
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.TabIndex = 6
        '
        'txtMyteam
        '
        Me.txtMyteam.TabIndex = 7
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.TabIndex = 0
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.cmb01)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl05.Location = New System.Drawing.Point(10, 4)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(1048, 27)
        Me.pnl05.TabIndex = 0
        '
        'cmb01
        '
        Me.cmb01.DefaultValue = "0"
        Me.cmb01.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmb01.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb01.Enabled = False
        Me.cmb01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmb01.FormattingEnabled = True
        Me.cmb01.Items.AddRange(New Object() {"先攻チーム", "後攻チーム"})
        Me.cmb01.Location = New System.Drawing.Point(0, 0)
        Me.cmb01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.cmb01.Name = "cmb01"
        Me.cmb01.Size = New System.Drawing.Size(320, 23)
        Me.cmb01.TabIndex = 0
        '
        'btn13
        '
        Me.btn13.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn13.Location = New System.Drawing.Point(11, 10)
        Me.btn13.Name = "btn13"
        Me.btn13.Size = New System.Drawing.Size(108, 23)
        Me.btn13.TabIndex = 2
        Me.btn13.Text = "総合チェック"
        Me.btn13.UseVisualStyleBackColor = True
        '
        'tab01
        '
        Me.tab01.Controls.Add(Me.TabPage1)
        Me.tab01.Controls.Add(Me.TabPage2)
        Me.tab01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab01.Location = New System.Drawing.Point(10, 31)
        Me.tab01.Name = "tab01"
        Me.tab01.SelectedIndex = 0
        Me.tab01.Size = New System.Drawing.Size(1048, 400)
        Me.tab01.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.spd03)
        Me.TabPage1.Controls.Add(Me.pnl07)
        Me.TabPage1.Controls.Add(Me.pnl06)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1040, 374)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "打撃・守備記録の入力"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'spd03
        '
        Me.spd03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd03.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd03.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        FpColumnElement1.Lock = True
        FpColumnElement1.Width = 40
        FpColumnElement2.Lock = True
        FpColumnElement2.Width = 29
        FpColumnElement3.Lock = True
        FpColumnElement3.Width = 29
        FpColumnElement4.Lock = True
        FpColumnElement4.Width = 29
        FpColumnElement5.Lock = True
        FpColumnElement5.Width = 0
        FpColumnElement6.Lock = True
        FpColumnElement6.Width = 29
        FpColumnElement7.Lock = True
        FpColumnElement7.Width = 29
        FpColumnElement8.Lock = True
        FpColumnElement8.Width = 29
        FpColumnElement9.Lock = True
        FpColumnElement9.Width = 29
        FpColumnElement10.Lock = True
        FpColumnElement10.Width = 170
        FpColumnElement11.Lock = True
        FpColumnElement11.Width = 29
        FpColumnElement12.Lock = True
        FpColumnElement12.Width = 40
        FpColumnElement13.Lock = True
        FpColumnElement13.Width = 29
        FpColumnElement14.Lock = True
        FpColumnElement14.Width = 29
        FpColumnElement15.Lock = True
        FpColumnElement15.Width = 29
        FpColumnElement16.Lock = True
        FpColumnElement16.Width = 29
        FpColumnElement17.Lock = True
        FpColumnElement17.Width = 29
        FpColumnElement18.Lock = True
        FpColumnElement18.Width = 29
        FpColumnElement19.Lock = True
        FpColumnElement19.Width = 29
        FpColumnElement20.Lock = True
        FpColumnElement20.Width = 29
        FpColumnElement21.Lock = True
        FpColumnElement21.Width = 29
        FpColumnElement22.Lock = True
        FpColumnElement22.Width = 29
        FpColumnElement23.Lock = True
        FpColumnElement23.Width = 29
        FpColumnElement24.Lock = True
        FpColumnElement24.Width = 29
        FpColumnElement25.Lock = True
        FpColumnElement25.Width = 29
        FpColumnElement26.Lock = True
        FpColumnElement26.Width = 29
        FpColumnElement27.Lock = True
        FpColumnElement27.Width = 29
        FpColumnElement28.Lock = True
        FpColumnElement28.Width = 29
        FpColumnElement29.Width = 0
        FpColumnElement30.Width = 30
        Me.spd03.Columns.Add(FpColumnElement1)
        Me.spd03.Columns.Add(FpColumnElement2)
        Me.spd03.Columns.Add(FpColumnElement3)
        Me.spd03.Columns.Add(FpColumnElement4)
        Me.spd03.Columns.Add(FpColumnElement5)
        Me.spd03.Columns.Add(FpColumnElement6)
        Me.spd03.Columns.Add(FpColumnElement7)
        Me.spd03.Columns.Add(FpColumnElement8)
        Me.spd03.Columns.Add(FpColumnElement9)
        Me.spd03.Columns.Add(FpColumnElement10)
        Me.spd03.Columns.Add(FpColumnElement11)
        Me.spd03.Columns.Add(FpColumnElement12)
        Me.spd03.Columns.Add(FpColumnElement13)
        Me.spd03.Columns.Add(FpColumnElement14)
        Me.spd03.Columns.Add(FpColumnElement15)
        Me.spd03.Columns.Add(FpColumnElement16)
        Me.spd03.Columns.Add(FpColumnElement17)
        Me.spd03.Columns.Add(FpColumnElement18)
        Me.spd03.Columns.Add(FpColumnElement19)
        Me.spd03.Columns.Add(FpColumnElement20)
        Me.spd03.Columns.Add(FpColumnElement21)
        Me.spd03.Columns.Add(FpColumnElement22)
        Me.spd03.Columns.Add(FpColumnElement23)
        Me.spd03.Columns.Add(FpColumnElement24)
        Me.spd03.Columns.Add(FpColumnElement25)
        Me.spd03.Columns.Add(FpColumnElement26)
        Me.spd03.Columns.Add(FpColumnElement27)
        Me.spd03.Columns.Add(FpColumnElement28)
        Me.spd03.Columns.Add(FpColumnElement29)
        Me.spd03.Columns.Add(FpColumnElement30)
        Me.spd03.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd03.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spd03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        FpSheet1_Row1.Lock = True
        FpSheet1_Row2.Lock = True
        Me.spd03.FooterRows.Add(FpSheet1_Row1)
        Me.spd03.FooterRows.Add(FpSheet1_Row2)
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
    End Sub
End Class
