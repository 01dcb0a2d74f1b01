Partial Class SBE006A
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim CellElement1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim CellElement21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement25 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement26 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement27 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement28 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement29 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement30 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement31 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement32 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim CellElement43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement58 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement59 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement60 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement61 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement62 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement63 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement33 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement34 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement35 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement36 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement37 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement38 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement39 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement40 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement41 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement42 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement7 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement8 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim CellElement65 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement66 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement67 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement68 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement69 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement70 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement71 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement72 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement73 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement74 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement75 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement76 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement77 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement78 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement79 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement80 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement81 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement82 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement83 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim CellElement84 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel()
        Me.tab01 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel()
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton()
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.lbl08 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel()
        Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel()
        Me.spd03 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.spd04 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton()
        Me.btn05 = New NC.Fx.Windows.Forms.FxButton()
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel()
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnBack = New NC.Fx.Windows.Forms.FxButton()
        Me.btnDelete = New NC.Fx.Windows.Forms.FxButton()
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton()
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnKokunai = New NC.Fx.Windows.Forms.FxButton()
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl07 = New NC.Fx.Windows.Forms.FxPanel()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.Cmb001 = New NC.Fx.Windows.Forms.FxComboBox()
        Me.btnKokusai = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.tab01.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.pnl05.SuspendLayout()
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
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl04)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1016, 478)
        Me.pnl01.TabIndex = 3
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.tab01)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Padding = New System.Windows.Forms.Padding(_SenpatsuNin, 4, _SenpatsuNin, 4)
        Me.pnl02.Size = New System.Drawing.Size(994, 413)
        Me.pnl02.TabIndex = 0
        '
        'tab01
        '
        Me.tab01.Controls.Add(Me.TabPage1)
        Me.tab01.Controls.Add(Me.TabPage2)
        Me.tab01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tab01.Location = New System.Drawing.Point(_SenpatsuNin, 4)
        Me.tab01.Name = "tab01"
        Me.tab01.SelectedIndex = 0
        Me.tab01.Size = New System.Drawing.Size(970, 401)
        Me.tab01.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.lbl04)
        Me.TabPage1.Controls.Add(Me.lbl03)
        Me.TabPage1.Controls.Add(Me.lbl02)
        Me.TabPage1.Controls.Add(Me.btn02)
        Me.TabPage1.Controls.Add(Me.btn03)
        Me.TabPage1.Controls.Add(Me.spd02)
        Me.TabPage1.Controls.Add(Me.lbl01)
        Me.TabPage1.Controls.Add(Me.spd01)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(962, 375)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "先攻チーム情報"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(548, 38)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 4
        Me.lbl04.Tag = "title"
        Me.lbl04.Text = "控え選手"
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
        Me.lbl03.Location = New System.Drawing.Point(_SenpatsuNin, 38)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 2
        Me.lbl03.Tag = "title"
        Me.lbl03.Text = "先発選手"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.Location = New System.Drawing.Point(154, 6)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(253, 22)
        Me.lbl02.TabIndex = 1
        Me.lbl02.Text = "Ｋ（１５）－－－－－－－－－Ｋ"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl02.UseMnemonic = False
        Me.lbl02.Value = "Ｋ（１５）－－－－－－－－－Ｋ"
        '
        'btn02
        '
        Me.btn02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn02.Location = New System.Drawing.Point(775, 35)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(75, 23)
        Me.btn02.TabIndex = 5
        Me.btn02.Text = "読込"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn03
        '
        Me.btn03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn03.Location = New System.Drawing.Point(856, 35)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(75, 23)
        Me.btn03.TabIndex = 6
        Me.btn03.Text = "行追加"
        Me.btn03.UseVisualStyleBackColor = True
        '
        'spd02
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd02.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd02.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement1.Lock = True
        ColumnElement1.Width = 30
        ColumnElement2.Lock = True
        ColumnElement2.Width = 60
        ColumnElement3.Lock = True
        ColumnElement3.Width = 36
        ColumnElement4.Lock = True
        ColumnElement4.Width = 190
        ColumnElement5.Lock = True
        ColumnElement5.Width = 55
        ColumnElement6.Lock = True
        ColumnElement6.Width = 0
        ColumnElement7.Lock = True
        ColumnElement7.Width = 0
        ColumnElement8.Lock = True
        ColumnElement8.Width = 0
        ColumnElement9.Lock = True
        ColumnElement9.Width = 0
        ColumnElement10.Lock = True
        ColumnElement10.Width = 0
        Me.spd02.Columns.Add(ColumnElement1)
        Me.spd02.Columns.Add(ColumnElement2)
        Me.spd02.Columns.Add(ColumnElement3)
        Me.spd02.Columns.Add(ColumnElement4)
        Me.spd02.Columns.Add(ColumnElement5)
        Me.spd02.Columns.Add(ColumnElement6)
        Me.spd02.Columns.Add(ColumnElement7)
        Me.spd02.Columns.Add(ColumnElement8)
        Me.spd02.Columns.Add(ColumnElement9)
        Me.spd02.Columns.Add(ColumnElement10)
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.LargeChange = 340
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd02.HorizontalScroll.Maximum = 341
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = False
        Me.spd02.Location = New System.Drawing.Point(548, 60)
        Me.spd02.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd02.Name = "spd02"
        Me.spd02.NumberingMapItem = "NO"
        Me.spd02.RecordCount = 1
        RowElement1.Height = 23
        RowElement1.Lock = True
        RowElement2.Lock = True
        Me.spd02.Rows.Add(RowElement1)
        Me.spd02.Rows.Add(RowElement2)
        Me.spd02.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleRow
        CellElement1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement1.Column = 0
        CellElement1.ForeColor = System.Drawing.Color.White
        CellElement1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement1.Row = 0
        CellElement1.Text = "NO"
        CellElement1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement2.Column = 1
        CellElement2.ColumnSpan = 1
        CellElement2.ForeColor = System.Drawing.Color.White
        CellElement2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement2.Row = 0
        CellElement2.Text = "背番号"
        CellElement2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement3.Column = 2
        CellElement3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement3.Row = 0
        CellElement3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement4.Column = 3
        CellElement4.ForeColor = System.Drawing.Color.White
        CellElement4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement4.Row = 0
        CellElement4.Text = "氏名"
        CellElement4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement5.Column = 4
        CellElement5.ForeColor = System.Drawing.Color.White
        CellElement5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement5.Row = 0
        CellElement5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement6.Column = 5
        CellElement6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement6.Row = 0
        CellElement6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement7.Column = 6
        CellElement7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement7.Row = 0
        CellElement7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement8.Column = 7
        CellElement8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement8.Row = 0
        CellElement8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement9.Column = 8
        CellElement9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement9.Row = 0
        CellElement9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement10.Column = 9
        CellElement10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement10.Row = 0
        CellElement10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement11.Column = 0
        CellElement11.ForeColor = System.Drawing.Color.White
        CellElement11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement11.MappingName = "NO"
        CellElement11.Row = 1
        CellElement11.TabStop = False
        CellElement11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement12.Column = 1
        CellElement12.Edit = True
        CellElement12.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.AlphaNumeric
        CellElement12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement12.MappingName = "BACK_NO"
        CellElement12.MaxLength = 3
        CellElement12.Row = 1
        CellElement12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement13.Column = 2
        CellElement13.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement13.Edit = True
        CellElement13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement13.Row = 1
        CellElement13.TabStop = False
        CellElement13.Text = "検索"
        CellElement13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement14.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        CellElement14.Column = 3
        CellElement14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement14.MappingName = "PLAYER_NM"
        CellElement14.Row = 1
        CellElement14.TabStop = False
        CellElement14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement15.Column = 4
        CellElement15.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement15.Edit = True
        CellElement15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement15.Row = 1
        CellElement15.TabStop = False
        CellElement15.Text = "削除"
        CellElement15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement16.Column = 5
        CellElement16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement16.MappingName = "DAHO"
        CellElement16.Row = 1
        CellElement16.TabStop = False
        CellElement16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement17.Column = 6
        CellElement17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement17.MappingName = "ID"
        CellElement17.Row = 1
        CellElement17.TabStop = False
        CellElement17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement18.Column = 7
        CellElement18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement18.MappingName = "TEAM_NO"
        CellElement18.Row = 1
        CellElement18.TabStop = False
        CellElement18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement19.Column = 8
        CellElement19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement19.MappingName = "PLAYER_NMK"
        CellElement19.Row = 1
        CellElement19.TabStop = False
        CellElement19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement20.Column = 9
        CellElement20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement20.MappingName = "SEISEKI_NO"
        CellElement20.Row = 1
        CellElement20.TabStop = False
        CellElement20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(CellElement1)
        Me.spd02.SettingCells.Add(CellElement2)
        Me.spd02.SettingCells.Add(CellElement3)
        Me.spd02.SettingCells.Add(CellElement4)
        Me.spd02.SettingCells.Add(CellElement5)
        Me.spd02.SettingCells.Add(CellElement6)
        Me.spd02.SettingCells.Add(CellElement7)
        Me.spd02.SettingCells.Add(CellElement8)
        Me.spd02.SettingCells.Add(CellElement9)
        Me.spd02.SettingCells.Add(CellElement10)
        Me.spd02.SettingCells.Add(CellElement11)
        Me.spd02.SettingCells.Add(CellElement12)
        Me.spd02.SettingCells.Add(CellElement13)
        Me.spd02.SettingCells.Add(CellElement14)
        Me.spd02.SettingCells.Add(CellElement15)
        Me.spd02.SettingCells.Add(CellElement16)
        Me.spd02.SettingCells.Add(CellElement17)
        Me.spd02.SettingCells.Add(CellElement18)
        Me.spd02.SettingCells.Add(CellElement19)
        Me.spd02.SettingCells.Add(CellElement20)
        Me.spd02.Size = New System.Drawing.Size(393, 285)
        Me.spd02.TabIndex = 7
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 1
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = False
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd02.ZebraStripeMode = True
        '
        'lbl01
        '
        Me.lbl01.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ForeColor = System.Drawing.Color.White
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(_SenpatsuNin, 6)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl01.Size = New System.Drawing.Size(140, 22)
        Me.lbl01.TabIndex = 0
        Me.lbl01.Tag = "title"
        Me.lbl01.Text = "先攻チーム"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl01.UseMnemonic = False
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement11.Lock = True
        ColumnElement11.Width = 50
        ColumnElement12.Lock = True
        ColumnElement12.Width = 60
        ColumnElement13.Lock = True
        ColumnElement13.Width = 60
        ColumnElement14.Lock = True
        ColumnElement14.Width = 36
        ColumnElement15.Lock = True
        ColumnElement15.Width = 190
        ColumnElement16.Lock = True
        ColumnElement16.Width = 0
        ColumnElement17.Lock = True
        ColumnElement17.Width = 55
        ColumnElement18.Lock = True
        ColumnElement18.Width = 0
        ColumnElement19.Lock = True
        ColumnElement19.Width = 0
        ColumnElement20.Lock = True
        ColumnElement20.Width = 0
        ColumnElement21.Lock = True
        ColumnElement21.Width = 0
        Me.spd01.Columns.Add(ColumnElement11)
        Me.spd01.Columns.Add(ColumnElement12)
        Me.spd01.Columns.Add(ColumnElement13)
        Me.spd01.Columns.Add(ColumnElement14)
        Me.spd01.Columns.Add(ColumnElement15)
        Me.spd01.Columns.Add(ColumnElement16)
        Me.spd01.Columns.Add(ColumnElement17)
        Me.spd01.Columns.Add(ColumnElement18)
        Me.spd01.Columns.Add(ColumnElement19)
        Me.spd01.Columns.Add(ColumnElement20)
        Me.spd01.Columns.Add(ColumnElement21)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 469
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd01.HorizontalScroll.Maximum = 471
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = False
        Me.spd01.Location = New System.Drawing.Point(_SenpatsuNin, 60)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.RecordCount = 1
        RowElement3.Height = 23
        RowElement3.Lock = True
        RowElement4.Lock = True
        Me.spd01.Rows.Add(RowElement3)
        Me.spd01.Rows.Add(RowElement4)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleRow
        CellElement21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement21.Column = 0
        CellElement21.ForeColor = System.Drawing.Color.White
        CellElement21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement21.Row = 0
        CellElement21.Text = "打順"
        CellElement21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement22.Column = 1
        CellElement22.ForeColor = System.Drawing.Color.White
        CellElement22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement22.Row = 0
        CellElement22.Text = "位置"
        CellElement22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement23.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement23.Column = 2
        CellElement23.ColumnSpan = 1
        CellElement23.ForeColor = System.Drawing.Color.White
        CellElement23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement23.Row = 0
        CellElement23.Text = "背番号"
        CellElement23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement24.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement24.Column = 3
        CellElement24.ForeColor = System.Drawing.Color.White
        CellElement24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement24.Row = 0
        CellElement24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement25.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement25.Column = 4
        CellElement25.ForeColor = System.Drawing.Color.White
        CellElement25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement25.Row = 0
        CellElement25.Text = "氏名"
        CellElement25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement26.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement26.Column = 5
        CellElement26.ForeColor = System.Drawing.Color.White
        CellElement26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement26.Row = 0
        CellElement26.Text = "打方"
        CellElement26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement27.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement27.Column = 6
        CellElement27.ForeColor = System.Drawing.Color.White
        CellElement27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement27.Row = 0
        CellElement27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement28.Column = 7
        CellElement28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement28.Row = 0
        CellElement28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement29.Column = 8
        CellElement29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement29.Row = 0
        CellElement29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement30.Column = 9
        CellElement30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement30.Row = 0
        CellElement30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement31.Column = _SenpatsuNin
        CellElement31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement31.Row = 0
        CellElement31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement32.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement32.Column = 0
        CellElement32.ForeColor = System.Drawing.Color.White
        CellElement32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement32.MappingName = "NO"
        CellElement32.Row = 1
        CellElement32.TabStop = False
        CellElement32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement33.Column = 1
        CellElement33.Edit = True
        CellElement33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement33.MappingName = "POSITION"
        CellElement33.MaxLength = 2
        CellElement33.Row = 1
        CellElement33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement34.Column = 2
        CellElement34.Edit = True
        CellElement34.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.AlphaNumeric
        CellElement34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement34.MappingName = "BACK_NO"
        CellElement34.MaxLength = 3
        CellElement34.Row = 1
        CellElement34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement35.Column = 3
        CellElement35.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement35.Edit = True
        CellElement35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement35.Row = 1
        CellElement35.TabStop = False
        CellElement35.Text = "検索"
        CellElement35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement36.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        CellElement36.Column = 4
        CellElement36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement36.MappingName = "PLAYER_NM"
        CellElement36.Row = 1
        CellElement36.TabStop = False
        CellElement36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement37.Column = 5
        CellElement37.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement37.MappingName = "DAHO"
        CellElement37.Row = 1
        CellElement37.TabStop = False
        CellElement37.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement38.Column = 6
        CellElement38.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement38.Edit = True
        CellElement38.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement38.Row = 1
        CellElement38.TabStop = False
        CellElement38.Text = "クリア"
        CellElement38.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement39.Column = 7
        CellElement39.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement39.MappingName = "ID"
        CellElement39.Row = 1
        CellElement39.TabStop = False
        CellElement39.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement40.Column = 8
        CellElement40.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement40.MappingName = "TEAM_NO"
        CellElement40.Row = 1
        CellElement40.TabStop = False
        CellElement40.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement41.Column = 9
        CellElement41.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement41.MappingName = "PLAYER_NMK"
        CellElement41.Row = 1
        CellElement41.TabStop = False
        CellElement41.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement42.Column = _SenpatsuNin
        CellElement42.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement42.MappingName = "SEISEKI_NO"
        CellElement42.Row = 1
        CellElement42.TabStop = False
        CellElement42.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(CellElement21)
        Me.spd01.SettingCells.Add(CellElement22)
        Me.spd01.SettingCells.Add(CellElement23)
        Me.spd01.SettingCells.Add(CellElement24)
        Me.spd01.SettingCells.Add(CellElement25)
        Me.spd01.SettingCells.Add(CellElement26)
        Me.spd01.SettingCells.Add(CellElement27)
        Me.spd01.SettingCells.Add(CellElement28)
        Me.spd01.SettingCells.Add(CellElement29)
        Me.spd01.SettingCells.Add(CellElement30)
        Me.spd01.SettingCells.Add(CellElement31)
        Me.spd01.SettingCells.Add(CellElement32)
        Me.spd01.SettingCells.Add(CellElement33)
        Me.spd01.SettingCells.Add(CellElement34)
        Me.spd01.SettingCells.Add(CellElement35)
        Me.spd01.SettingCells.Add(CellElement36)
        Me.spd01.SettingCells.Add(CellElement37)
        Me.spd01.SettingCells.Add(CellElement38)
        Me.spd01.SettingCells.Add(CellElement39)
        Me.spd01.SettingCells.Add(CellElement40)
        Me.spd01.SettingCells.Add(CellElement41)
        Me.spd01.SettingCells.Add(CellElement42)
        Me.spd01.Size = New System.Drawing.Size(521, 285)
        Me.spd01.TabIndex = 3
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = False
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.lbl08)
        Me.TabPage2.Controls.Add(Me.lbl07)
        Me.TabPage2.Controls.Add(Me.lbl06)
        Me.TabPage2.Controls.Add(Me.spd03)
        Me.TabPage2.Controls.Add(Me.spd04)
        Me.TabPage2.Controls.Add(Me.btn04)
        Me.TabPage2.Controls.Add(Me.btn05)
        Me.TabPage2.Controls.Add(Me.lbl05)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(962, 375)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "後攻チーム情報"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'lbl08
        '
        Me.lbl08.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl08.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl08.ForeColor = System.Drawing.Color.White
        Me.lbl08.ItemHeadline = True
        Me.lbl08.Location = New System.Drawing.Point(548, 38)
        Me.lbl08.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl08.Name = "lbl08"
        Me.lbl08.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl08.Size = New System.Drawing.Size(140, 22)
        Me.lbl08.TabIndex = 4
        Me.lbl08.Tag = "title"
        Me.lbl08.Text = "控え選手"
        Me.lbl08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl08.UseMnemonic = False
        '
        'lbl07
        '
        Me.lbl07.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl07.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.White
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(_SenpatsuNin, 38)
        Me.lbl07.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl07.Size = New System.Drawing.Size(140, 22)
        Me.lbl07.TabIndex = 2
        Me.lbl07.Tag = "title"
        Me.lbl07.Text = "先発選手"
        Me.lbl07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl07.UseMnemonic = False
        '
        'lbl06
        '
        Me.lbl06.BackColor = System.Drawing.Color.FromArgb(CType(CType(227, Byte), Integer), CType(CType(232, Byte), Integer), CType(CType(236, Byte), Integer))
        Me.lbl06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl06.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl06.Location = New System.Drawing.Point(154, 6)
        Me.lbl06.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(253, 22)
        Me.lbl06.TabIndex = 1
        Me.lbl06.Text = "Ｋ（１５）－－－－－－－－－Ｋ"
        Me.lbl06.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl06.UseMnemonic = False
        Me.lbl06.Value = "Ｋ（１５）－－－－－－－－－Ｋ"
        '
        'spd03
        '
        Me.spd03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd03.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd03.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement22.Lock = True
        ColumnElement22.Width = 50
        ColumnElement23.Lock = True
        ColumnElement23.Width = 60
        ColumnElement24.Lock = True
        ColumnElement24.Width = 60
        ColumnElement25.Lock = True
        ColumnElement25.Width = 36
        ColumnElement26.Lock = True
        ColumnElement26.Width = 190
        ColumnElement27.Lock = True
        ColumnElement27.Width = 0
        ColumnElement28.Lock = True
        ColumnElement28.Width = 55
        ColumnElement29.Lock = True
        ColumnElement29.Width = 0
        ColumnElement30.Lock = True
        ColumnElement30.Width = 0
        ColumnElement31.Lock = True
        ColumnElement31.Width = 0
        ColumnElement32.Lock = True
        ColumnElement32.Width = 0
        Me.spd03.Columns.Add(ColumnElement22)
        Me.spd03.Columns.Add(ColumnElement23)
        Me.spd03.Columns.Add(ColumnElement24)
        Me.spd03.Columns.Add(ColumnElement25)
        Me.spd03.Columns.Add(ColumnElement26)
        Me.spd03.Columns.Add(ColumnElement27)
        Me.spd03.Columns.Add(ColumnElement28)
        Me.spd03.Columns.Add(ColumnElement29)
        Me.spd03.Columns.Add(ColumnElement30)
        Me.spd03.Columns.Add(ColumnElement31)
        Me.spd03.Columns.Add(ColumnElement32)
        Me.spd03.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd03.HorizontalScroll.AutoRedraw = True
        Me.spd03.HorizontalScroll.Enabled = False
        Me.spd03.HorizontalScroll.LargeChange = 466
        Me.spd03.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd03.HorizontalScroll.Maximum = 466
        Me.spd03.HorizontalScroll.Name = "hScrollBar"
        Me.spd03.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd03.HorizontalScroll.TabIndex = 16
        Me.spd03.HorizontalScroll.Visible = False
        Me.spd03.Location = New System.Drawing.Point(_SenpatsuNin, 60)
        Me.spd03.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd03.Name = "spd03"
        Me.spd03.RecordCount = 1
        RowElement5.Height = 23
        RowElement5.Lock = True
        RowElement6.Lock = True
        Me.spd03.Rows.Add(RowElement5)
        Me.spd03.Rows.Add(RowElement6)
        Me.spd03.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleRow
        CellElement43.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement43.Column = 0
        CellElement43.ForeColor = System.Drawing.Color.White
        CellElement43.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement43.Row = 0
        CellElement43.Text = "打順"
        CellElement43.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement44.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement44.Column = 1
        CellElement44.ForeColor = System.Drawing.Color.White
        CellElement44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement44.Row = 0
        CellElement44.Text = "位置"
        CellElement44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement45.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement45.Column = 2
        CellElement45.ColumnSpan = 1
        CellElement45.ForeColor = System.Drawing.Color.White
        CellElement45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement45.Row = 0
        CellElement45.Text = "背番号"
        CellElement45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement46.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement46.Column = 3
        CellElement46.ForeColor = System.Drawing.Color.White
        CellElement46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement46.Row = 0
        CellElement46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement47.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement47.Column = 4
        CellElement47.ForeColor = System.Drawing.Color.White
        CellElement47.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement47.Row = 0
        CellElement47.Text = "氏名"
        CellElement47.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement48.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement48.Column = 5
        CellElement48.ForeColor = System.Drawing.Color.White
        CellElement48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement48.Row = 0
        CellElement48.Text = "打方"
        CellElement48.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement49.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement49.Column = 6
        CellElement49.ForeColor = System.Drawing.Color.White
        CellElement49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement49.Row = 0
        CellElement49.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement50.Column = 7
        CellElement50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement50.Row = 0
        CellElement50.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement51.Column = 8
        CellElement51.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement51.Row = 0
        CellElement51.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement52.Column = 9
        CellElement52.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement52.Row = 0
        CellElement52.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement53.Column = _SenpatsuNin
        CellElement53.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement53.Row = 0
        CellElement53.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement54.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement54.Column = 0
        CellElement54.ForeColor = System.Drawing.Color.White
        CellElement54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement54.MappingName = "NO"
        CellElement54.Row = 1
        CellElement54.TabStop = False
        CellElement54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement55.Column = 1
        CellElement55.Edit = True
        CellElement55.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.AlphaNumeric
        CellElement55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement55.MappingName = "POSITION"
        CellElement55.MaxLength = 2
        CellElement55.Row = 1
        CellElement55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement56.Column = 2
        CellElement56.Edit = True
        CellElement56.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.AlphaNumeric
        CellElement56.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement56.MappingName = "BACK_NO"
        CellElement56.MaxLength = 3
        CellElement56.Row = 1
        CellElement56.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement57.Column = 3
        CellElement57.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement57.Edit = True
        CellElement57.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement57.Row = 1
        CellElement57.TabStop = False
        CellElement57.Text = "検索"
        CellElement57.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement58.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        CellElement58.Column = 4
        CellElement58.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement58.MappingName = "PLAYER_NM"
        CellElement58.Row = 1
        CellElement58.TabStop = False
        CellElement58.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement59.Column = 5
        CellElement59.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement59.MappingName = "DAHO"
        CellElement59.Row = 1
        CellElement59.TabStop = False
        CellElement59.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement60.Column = 6
        CellElement60.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement60.Edit = True
        CellElement60.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement60.Row = 1
        CellElement60.TabStop = False
        CellElement60.Text = "クリア"
        CellElement60.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement61.Column = 7
        CellElement61.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement61.MappingName = "ID"
        CellElement61.Row = 1
        CellElement61.TabStop = False
        CellElement61.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement62.Column = 8
        CellElement62.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement62.MappingName = "TEAM_NO"
        CellElement62.Row = 1
        CellElement62.TabStop = False
        CellElement62.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement63.Column = 9
        CellElement63.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement63.MappingName = "PLAYER_NMK"
        CellElement63.Row = 1
        CellElement63.TabStop = False
        CellElement63.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement64.Column = _SenpatsuNin
        CellElement64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement64.MappingName = "SEISEKI_NO"
        CellElement64.Row = 1
        CellElement64.TabStop = False
        CellElement64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd03.SettingCells.Add(CellElement43)
        Me.spd03.SettingCells.Add(CellElement44)
        Me.spd03.SettingCells.Add(CellElement45)
        Me.spd03.SettingCells.Add(CellElement46)
        Me.spd03.SettingCells.Add(CellElement47)
        Me.spd03.SettingCells.Add(CellElement48)
        Me.spd03.SettingCells.Add(CellElement49)
        Me.spd03.SettingCells.Add(CellElement50)
        Me.spd03.SettingCells.Add(CellElement51)
        Me.spd03.SettingCells.Add(CellElement52)
        Me.spd03.SettingCells.Add(CellElement53)
        Me.spd03.SettingCells.Add(CellElement54)
        Me.spd03.SettingCells.Add(CellElement55)
        Me.spd03.SettingCells.Add(CellElement56)
        Me.spd03.SettingCells.Add(CellElement57)
        Me.spd03.SettingCells.Add(CellElement58)
        Me.spd03.SettingCells.Add(CellElement59)
        Me.spd03.SettingCells.Add(CellElement60)
        Me.spd03.SettingCells.Add(CellElement61)
        Me.spd03.SettingCells.Add(CellElement62)
        Me.spd03.SettingCells.Add(CellElement63)
        Me.spd03.SettingCells.Add(CellElement64)
        Me.spd03.Size = New System.Drawing.Size(521, 285)
        Me.spd03.TabIndex = 3
        Me.spd03.TitleColumnCount = 1
        Me.spd03.TitleRowCount = 1
        Me.spd03.TitleRowSelectKeepOut = True
        Me.spd03.VerticalScroll.AutoRedraw = True
        Me.spd03.VerticalScroll.Enabled = False
        Me.spd03.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd03.VerticalScroll.Name = "vScrollBar"
        Me.spd03.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd03.VerticalScroll.TabIndex = 17
        Me.spd03.VerticalScroll.Visible = False
        Me.spd03.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd03.ZebraStripeMode = True
        '
        'spd04
        '
        Me.spd04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd04.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd04.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement33.Lock = True
        ColumnElement33.Width = 30
        ColumnElement34.Lock = True
        ColumnElement34.Width = 60
        ColumnElement35.Lock = True
        ColumnElement35.Width = 36
        ColumnElement36.Lock = True
        ColumnElement36.Width = 190
        ColumnElement37.Lock = True
        ColumnElement37.Width = 55
        ColumnElement38.Lock = True
        ColumnElement38.Width = 0
        ColumnElement39.Lock = True
        ColumnElement39.Width = 0
        ColumnElement40.Lock = True
        ColumnElement40.Width = 0
        ColumnElement41.Lock = True
        ColumnElement41.Width = 0
        ColumnElement42.Lock = True
        ColumnElement42.Width = 0
        Me.spd04.Columns.Add(ColumnElement33)
        Me.spd04.Columns.Add(ColumnElement34)
        Me.spd04.Columns.Add(ColumnElement35)
        Me.spd04.Columns.Add(ColumnElement36)
        Me.spd04.Columns.Add(ColumnElement37)
        Me.spd04.Columns.Add(ColumnElement38)
        Me.spd04.Columns.Add(ColumnElement39)
        Me.spd04.Columns.Add(ColumnElement40)
        Me.spd04.Columns.Add(ColumnElement41)
        Me.spd04.Columns.Add(ColumnElement42)
        Me.spd04.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd04.HorizontalScroll.AutoRedraw = True
        Me.spd04.HorizontalScroll.Enabled = False
        Me.spd04.HorizontalScroll.LargeChange = 340
        Me.spd04.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd04.HorizontalScroll.Maximum = 341
        Me.spd04.HorizontalScroll.Name = "hScrollBar"
        Me.spd04.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd04.HorizontalScroll.TabIndex = 16
        Me.spd04.HorizontalScroll.Visible = False
        Me.spd04.Location = New System.Drawing.Point(548, 60)
        Me.spd04.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd04.Name = "spd04"
        Me.spd04.NumberingMapItem = "NO"
        Me.spd04.RecordCount = 1
        RowElement7.Height = 23
        RowElement7.Lock = True
        RowElement8.Lock = True
        Me.spd04.Rows.Add(RowElement7)
        Me.spd04.Rows.Add(RowElement8)
        Me.spd04.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleRow
        CellElement65.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement65.Column = 0
        CellElement65.ForeColor = System.Drawing.Color.White
        CellElement65.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement65.Row = 0
        CellElement65.Text = "NO"
        CellElement65.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement66.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement66.Column = 1
        CellElement66.ColumnSpan = 1
        CellElement66.ForeColor = System.Drawing.Color.White
        CellElement66.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement66.Row = 0
        CellElement66.Text = "背番号"
        CellElement66.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement67.Column = 2
        CellElement67.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement67.Row = 0
        CellElement67.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement68.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement68.Column = 3
        CellElement68.ForeColor = System.Drawing.Color.White
        CellElement68.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement68.Row = 0
        CellElement68.Text = "氏名"
        CellElement68.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement69.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement69.Column = 4
        CellElement69.ForeColor = System.Drawing.Color.White
        CellElement69.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement69.Row = 0
        CellElement69.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement70.Column = 5
        CellElement70.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement70.Row = 0
        CellElement70.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement71.Column = 6
        CellElement71.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement71.Row = 0
        CellElement71.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement72.Column = 7
        CellElement72.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement72.Row = 0
        CellElement72.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement73.Column = 8
        CellElement73.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement73.Row = 0
        CellElement73.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement74.Column = 9
        CellElement74.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement74.Row = 0
        CellElement74.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement75.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        CellElement75.Column = 0
        CellElement75.ForeColor = System.Drawing.Color.White
        CellElement75.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement75.MappingName = "NO"
        CellElement75.Row = 1
        CellElement75.TabStop = False
        CellElement75.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement76.Column = 1
        CellElement76.Edit = True
        CellElement76.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.AlphaNumeric
        CellElement76.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement76.MappingName = "BACK_NO"
        CellElement76.MaxLength = 3
        CellElement76.Row = 1
        CellElement76.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement77.Column = 2
        CellElement77.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement77.Edit = True
        CellElement77.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement77.Row = 1
        CellElement77.TabStop = False
        CellElement77.Text = "検索"
        CellElement77.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement78.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        CellElement78.Column = 3
        CellElement78.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement78.MappingName = "PLAYER_NM"
        CellElement78.Row = 1
        CellElement78.TabStop = False
        CellElement78.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement79.Column = 4
        CellElement79.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.MultiLinkButton
        CellElement79.Edit = True
        CellElement79.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement79.Row = 1
        CellElement79.TabStop = False
        CellElement79.Text = "削除"
        CellElement79.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement80.Column = 5
        CellElement80.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement80.MappingName = "DAHO"
        CellElement80.Row = 1
        CellElement80.TabStop = False
        CellElement80.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement81.Column = 6
        CellElement81.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement81.MappingName = "ID"
        CellElement81.Row = 1
        CellElement81.TabStop = False
        CellElement81.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement82.Column = 7
        CellElement82.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement82.MappingName = "TEAM_NO"
        CellElement82.Row = 1
        CellElement82.TabStop = False
        CellElement82.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement83.Column = 8
        CellElement83.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement83.MappingName = "PLAYER_NMK"
        CellElement83.Row = 1
        CellElement83.TabStop = False
        CellElement83.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        CellElement84.Column = 9
        CellElement84.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        CellElement84.MappingName = "SEISEKI_NO"
        CellElement84.Row = 1
        CellElement84.TabStop = False
        CellElement84.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd04.SettingCells.Add(CellElement65)
        Me.spd04.SettingCells.Add(CellElement66)
        Me.spd04.SettingCells.Add(CellElement67)
        Me.spd04.SettingCells.Add(CellElement68)
        Me.spd04.SettingCells.Add(CellElement69)
        Me.spd04.SettingCells.Add(CellElement70)
        Me.spd04.SettingCells.Add(CellElement71)
        Me.spd04.SettingCells.Add(CellElement72)
        Me.spd04.SettingCells.Add(CellElement73)
        Me.spd04.SettingCells.Add(CellElement74)
        Me.spd04.SettingCells.Add(CellElement75)
        Me.spd04.SettingCells.Add(CellElement76)
        Me.spd04.SettingCells.Add(CellElement77)
        Me.spd04.SettingCells.Add(CellElement78)
        Me.spd04.SettingCells.Add(CellElement79)
        Me.spd04.SettingCells.Add(CellElement80)
        Me.spd04.SettingCells.Add(CellElement81)
        Me.spd04.SettingCells.Add(CellElement82)
        Me.spd04.SettingCells.Add(CellElement83)
        Me.spd04.SettingCells.Add(CellElement84)
        Me.spd04.Size = New System.Drawing.Size(393, 285)
        Me.spd04.TabIndex = 7
        Me.spd04.TitleColumnCount = 1
        Me.spd04.TitleRowCount = 1
        Me.spd04.TitleRowSelectKeepOut = True
        Me.spd04.VerticalScroll.AutoRedraw = True
        Me.spd04.VerticalScroll.Enabled = False
        Me.spd04.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd04.VerticalScroll.Name = "vScrollBar"
        Me.spd04.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd04.VerticalScroll.TabIndex = 17
        Me.spd04.VerticalScroll.Visible = False
        Me.spd04.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd04.ZebraStripeMode = True
        '
        'btn04
        '
        Me.btn04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn04.Location = New System.Drawing.Point(775, 35)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(75, 23)
        Me.btn04.TabIndex = 5
        Me.btn04.Text = "読込"
        Me.btn04.UseVisualStyleBackColor = True
        '
        'btn05
        '
        Me.btn05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btn05.Location = New System.Drawing.Point(856, 35)
        Me.btn05.Name = "btn05"
        Me.btn05.Size = New System.Drawing.Size(75, 23)
        Me.btn05.TabIndex = 6
        Me.btn05.Text = "行追加"
        Me.btn05.UseVisualStyleBackColor = True
        '
        'lbl05
        '
        Me.lbl05.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl05.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.White
        Me.lbl05.ItemHeadline = True
        Me.lbl05.Location = New System.Drawing.Point(_SenpatsuNin, 6)
        Me.lbl05.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.lbl05.Size = New System.Drawing.Size(140, 22)
        Me.lbl05.TabIndex = 0
        Me.lbl05.Tag = "title"
        Me.lbl05.Text = "後攻チーム"
        Me.lbl05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl05.UseMnemonic = False
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.pnl06)
        Me.pnl04.Controls.Add(Me.pnl05)
        Me.pnl04.Controls.Add(Me.pnl07)
        Me.pnl04.Location = New System.Drawing.Point(9, 422)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(994, 45)
        Me.pnl04.TabIndex = 1
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.btnBack)
        Me.pnl06.Controls.Add(Me.btnDelete)
        Me.pnl06.Controls.Add(Me.btnModify)
        Me.pnl06.Controls.Add(Me.btnAdd)
        Me.pnl06.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl06.Location = New System.Drawing.Point(578, 0)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(388, 45)
        Me.pnl06.TabIndex = 1
        '
        'btnBack
        '
        Me.btnBack.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnBack.Location = New System.Drawing.Point(24, _SenpatsuNin)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(117, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "前画面に戻る(F5)"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(307, _SenpatsuNin)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(75, 23)
        Me.btnDelete.TabIndex = 5
        Me.btnDelete.Text = "削除(F11)"
        Me.btnDelete.UseVisualStyleBackColor = True
        '
        'btnModify
        '
        Me.btnModify.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnModify.Location = New System.Drawing.Point(226, _SenpatsuNin)
        Me.btnModify.Name = "btnModify"
        Me.btnModify.Size = New System.Drawing.Size(75, 23)
        Me.btnModify.TabIndex = 3
        Me.btnModify.Text = "更新(F10)"
        Me.btnModify.UseVisualStyleBackColor = True
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnAdd.Location = New System.Drawing.Point(145, _SenpatsuNin)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(75, 23)
        Me.btnAdd.TabIndex = 2
        Me.btnAdd.Text = "登録(F9)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btnKokusai)
        Me.pnl05.Controls.Add(Me.btnKokunai)
        Me.pnl05.Controls.Add(Me.btnPrint)
        Me.pnl05.Dock = System.Windows.Forms.DockStyle.Left
        Me.pnl05.Location = New System.Drawing.Point(0, 0)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(461, 45)
        Me.pnl05.TabIndex = 0
        '
        'btnKokunai
        '
        Me.btnKokunai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKokunai.Location = New System.Drawing.Point(132, _SenpatsuNin)
        Me.btnKokunai.Name = "btnKokunai"
        Me.btnKokunai.Size = New System.Drawing.Size(144, 23)
        Me.btnKokunai.TabIndex = 1
        Me.btnKokunai.Text = "ｽｺｱｶｰﾄﾞ国内版(F2)"
        Me.btnKokunai.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(6, _SenpatsuNin)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(120, 23)
        Me.btnPrint.TabIndex = 0
        Me.btnPrint.Text = "打順表の印刷(F1)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'pnl07
        '
        Me.pnl07.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl07.Location = New System.Drawing.Point(966, 0)
        Me.pnl07.Name = "pnl07"
        Me.pnl07.Size = New System.Drawing.Size(28, 45)
        Me.pnl07.TabIndex = 2
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.btn02
        '
        'Cmb001
        '
        Me.Cmb001.DefaultValue = "0"
        Me.Cmb001.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.Cmb001.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Cmb001.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!)
        Me.Cmb001.FormattingEnabled = True
        Me.Cmb001.Items.AddRange(New Object() {"JAPANESE", "ENGLISH"})
        Me.Cmb001.Location = New System.Drawing.Point(887, 3)
        Me.Cmb001.Margin = New System.Windows.Forms.Padding(4)
        Me.Cmb001.Name = "Cmb001"
        Me.Cmb001.Size = New System.Drawing.Size(70, 20)
        Me.Cmb001.TabIndex = 11
        Me.Cmb001.TabStop = False
        '
        'btnKokusai
        '
        Me.btnKokusai.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnKokusai.Location = New System.Drawing.Point(282, _SenpatsuNin)
        Me.btnKokusai.Name = "btnKokusai"
        Me.btnKokusai.Size = New System.Drawing.Size(144, 23)
        Me.btnKokusai.TabIndex = 2
        Me.btnKokusai.Text = "ｽｺｱｶｰﾄﾞ国際版(F3)"
        Me.btnKokusai.UseVisualStyleBackColor = True
        '
        'SBE006A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1016, 526)
        Me.Controls.Add(Me.Cmb001)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE006A"
        Me.Text = "Form7"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.Cmb001, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.tab01.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.pnl05.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
