Partial Class SBR017
    Inherits NCCommonLib.AbsInputForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement25 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement26 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement36 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement37 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement7 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement8 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell66 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell67 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell68 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell69 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell70 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell71 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell72 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell73 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell74 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell75 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell76 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell77 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell78 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell79 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell80 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell81 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell82 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell83 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell84 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell85 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell86 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim ColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement69 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement70 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement71 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement72 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement73 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement74 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement75 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim ColumnElement76 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim RowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim RowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim MappingCell93 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell94 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell95 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell96 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell97 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell98 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell99 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell100 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell101 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell102 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell103 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell104 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell65 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell87 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell88 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell89 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell90 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell91 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxBodyControl3 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl07 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl06 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.spd03 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(components)
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem23 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem24 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem29 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem30 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem31 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem32 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem33 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem34 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem35 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem36 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem37 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem38 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem39 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem40 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem41 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem42 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem43 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem44 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem45 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem46 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem47 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem48 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem49 = New System.Windows.Forms.ToolStripMenuItem
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(components)
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.lbl01 = New NC.Fx.Windows.Forms.FxLabel
        Me.txt01 = New NC.Fx.Windows.Forms.FxTextBox
        Me.btn04 = New NC.Fx.Windows.Forms.FxButton
        Me.pnl05 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton
        Me.pnl06 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01.SuspendLayout()
        Me.pnl02.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl05.SuspendLayout()
        Me.pnl06.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl05)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1016, 678)
        Me.pnl01.TabIndex = 3
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.pnl04)
        Me.pnl02.Controls.Add(Me.pnl03)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(994, 602)
        Me.pnl02.TabIndex = 0
        '
        'pnl04
        '
        Me.pnl04.Controls.Add(Me.lbl05)
        Me.pnl04.Controls.Add(Me.lbl07)
        Me.pnl04.Controls.Add(Me.lbl06)
        Me.pnl04.Controls.Add(Me.lbl02)
        Me.pnl04.Controls.Add(Me.spd01)
        Me.pnl04.Controls.Add(Me.btn03)
        Me.pnl04.Controls.Add(Me.lbl03)
        Me.pnl04.Controls.Add(Me.btn02)
        Me.pnl04.Controls.Add(Me.btn01)
        Me.pnl04.Controls.Add(Me.spd03)
        Me.pnl04.Controls.Add(Me.spd02)
        Me.pnl04.Controls.Add(Me.lbl04)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl04.Location = New System.Drawing.Point(0, 40)
        Me.pnl04.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(990, 558)
        Me.pnl04.TabIndex = 1
        '
        'lbl05
        '
        Me.lbl05.AutoSize = True
        Me.lbl05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.Blue
        Me.lbl05.ItemHeadline = True
        Me.lbl05.Location = New System.Drawing.Point(565, 8)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(279, 15)
        Me.lbl05.TabIndex = 3
        Me.lbl05.Text = "行の追加は、表の中を右クリックしてください"
        Me.lbl05.UseMnemonic = False
        '
        'lbl07
        '
        Me.lbl07.AutoSize = True
        Me.lbl07.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl07.ForeColor = System.Drawing.Color.Blue
        Me.lbl07.ItemHeadline = True
        Me.lbl07.Location = New System.Drawing.Point(565, 378)
        Me.lbl07.Name = "lbl07"
        Me.lbl07.Size = New System.Drawing.Size(279, 15)
        Me.lbl07.TabIndex = 9
        Me.lbl07.Text = "行の追加は、表の中を右クリックしてください"
        Me.lbl07.UseMnemonic = False
        '
        'lbl06
        '
        Me.lbl06.AutoSize = True
        Me.lbl06.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl06.ForeColor = System.Drawing.Color.Blue
        Me.lbl06.ItemHeadline = True
        Me.lbl06.Location = New System.Drawing.Point(565, 193)
        Me.lbl06.Name = "lbl06"
        Me.lbl06.Size = New System.Drawing.Size(279, 15)
        Me.lbl06.TabIndex = 4
        Me.lbl06.Text = "行の追加は、表の中を右クリックしてください"
        Me.lbl06.UseMnemonic = False
        '
        'lbl02
        '
        Me.lbl02.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl02.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl02.ForeColor = System.Drawing.Color.White
        Me.lbl02.ItemHeadline = True
        Me.lbl02.Location = New System.Drawing.Point(10, 4)
        Me.lbl02.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl02.Name = "lbl02"
        Me.lbl02.Size = New System.Drawing.Size(140, 22)
        Me.lbl02.TabIndex = 0
        Me.lbl02.Tag = ""
        Me.lbl02.Text = "試合の部"
        Me.lbl02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl02.UseMnemonic = False
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement5.Lock = True
        ColumnElement5.Width = 30
        ColumnElement12.Width = 172
        ColumnElement13.Width = 50
        ColumnElement14.Width = 43
        ColumnElement15.Width = 210
        ColumnElement1.Width = 40
        ColumnElement16.Width = 40
        ColumnElement17.Width = 210
        ColumnElement18.Width = 43
        ColumnElement19.Width = 45
        ColumnElement20.Width = 60
        ColumnElement21.Width = 0
        ColumnElement22.Width = 0
        ColumnElement23.Width = 0
        Me.spd01.Columns.Add(ColumnElement5)
        Me.spd01.Columns.Add(ColumnElement12)
        Me.spd01.Columns.Add(ColumnElement13)
        Me.spd01.Columns.Add(ColumnElement14)
        Me.spd01.Columns.Add(ColumnElement15)
        Me.spd01.Columns.Add(ColumnElement1)
        Me.spd01.Columns.Add(ColumnElement16)
        Me.spd01.Columns.Add(ColumnElement17)
        Me.spd01.Columns.Add(ColumnElement18)
        Me.spd01.Columns.Add(ColumnElement19)
        Me.spd01.Columns.Add(ColumnElement20)
        Me.spd01.Columns.Add(ColumnElement21)
        Me.spd01.Columns.Add(ColumnElement22)
        Me.spd01.Columns.Add(ColumnElement23)
        Me.spd01.ContextMenuStrip = Me.ContextMenuStrip1
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 914
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 137)
        Me.spd01.HorizontalScroll.Maximum = 915
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(944, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 27)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        RowElement5.Height = 23
        RowElement5.Lock = True
        RowElement6.Lock = True
        Me.spd01.Rows.Add(RowElement5)
        Me.spd01.Rows.Add(RowElement6)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.[Single]
        MappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell1.Column = 0
        MappingCell1.ForeColor = System.Drawing.Color.White
        MappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell1.Row = 0
        MappingCell1.Text = "No."
        MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell2.Column = 1
        MappingCell2.ForeColor = System.Drawing.Color.White
        MappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell2.Row = 0
        MappingCell2.Text = "項目"
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell9.Column = 2
        MappingCell9.ForeColor = System.Drawing.Color.White
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell9.Row = 0
        MappingCell9.Text = "記録"
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell10.Column = 3
        MappingCell10.ForeColor = System.Drawing.Color.White
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell10.Row = 0
        MappingCell10.Text = "内訳"
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell11.Column = 4
        MappingCell11.ForeColor = System.Drawing.Color.White
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell11.Row = 0
        MappingCell11.Text = "先攻チーム名"
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell12.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell12.Column = 5
        MappingCell12.ForeColor = System.Drawing.Color.White
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell12.Row = 0
        MappingCell12.Text = "得点"
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell13.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell13.Column = 6
        MappingCell13.ForeColor = System.Drawing.Color.White
        MappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell13.Row = 0
        MappingCell13.Text = "得点"
        MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell14.Column = 7
        MappingCell14.ForeColor = System.Drawing.Color.White
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell14.Row = 0
        MappingCell14.Text = "後攻チーム名"
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell15.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell15.Column = 8
        MappingCell15.ForeColor = System.Drawing.Color.White
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell15.Row = 0
        MappingCell15.Text = "内訳"
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell16.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell16.Column = 9
        MappingCell16.ForeColor = System.Drawing.Color.White
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell16.Row = 0
        MappingCell16.Text = "年度"
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell17.Column = 10
        MappingCell17.ForeColor = System.Drawing.Color.White
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell17.Row = 0
        MappingCell17.Text = "試合番号"
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell18.Column = 11
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell18.Row = 0
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell19.Column = 12
        MappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell19.Row = 0
        MappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell20.Column = 13
        MappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell20.Row = 0
        MappingCell20.Text = "入力可否KBN"
        MappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell21.Column = 0
        MappingCell21.ForeColor = System.Drawing.Color.White
        MappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell21.MappingName = "NO"
        MappingCell21.Row = 1
        MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell22.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell22.Column = 1
        MappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell22.MappingName = "項目"
        MappingCell22.Row = 1
        MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell22.WordWrap = False
        MappingCell23.Column = 2
        MappingCell23.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.ImeSuspend
        MappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell23.MappingName = "記録"
        MappingCell23.Row = 1
        MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell23.WordWrap = False
        MappingCell24.Column = 3
        MappingCell24.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell24.MappingName = "記録１"
        MappingCell24.Row = 1
        MappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell25.Column = 4
        MappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell25.MappingName = "チーム名１"
        MappingCell25.Row = 1
        MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell25.WordWrap = False
        MappingCell26.Column = 5
        MappingCell26.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell26.MappingName = "先合計"
        MappingCell26.Row = 1
        MappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell26.WordWrap = False
        MappingCell27.Column = 6
        MappingCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell27.MappingName = "後合計"
        MappingCell27.Row = 1
        MappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell27.WordWrap = False
        MappingCell28.Column = 7
        MappingCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell28.MappingName = "チーム名２"
        MappingCell28.Row = 1
        MappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell28.WordWrap = False
        MappingCell29.Column = 8
        MappingCell29.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell29.MappingName = "記録２"
        MappingCell29.Row = 1
        MappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell30.Column = 9
        MappingCell30.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell30.MappingName = "年度"
        MappingCell30.Row = 1
        MappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell30.WordWrap = False
        MappingCell31.Column = 10
        MappingCell31.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell31.MappingName = "試合番号"
        MappingCell31.Row = 1
        MappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell31.WordWrap = False
        MappingCell32.Column = 11
        MappingCell32.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell32.MappingName = "項目ID"
        MappingCell32.Row = 1
        MappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell33.Column = 12
        MappingCell33.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell33.MappingName = "区分"
        MappingCell33.Row = 1
        MappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell34.Column = 13
        MappingCell34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell34.MappingName = "入力可否"
        MappingCell34.Row = 1
        MappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(MappingCell1)
        Me.spd01.SettingCells.Add(MappingCell2)
        Me.spd01.SettingCells.Add(MappingCell9)
        Me.spd01.SettingCells.Add(MappingCell10)
        Me.spd01.SettingCells.Add(MappingCell11)
        Me.spd01.SettingCells.Add(MappingCell12)
        Me.spd01.SettingCells.Add(MappingCell13)
        Me.spd01.SettingCells.Add(MappingCell14)
        Me.spd01.SettingCells.Add(MappingCell15)
        Me.spd01.SettingCells.Add(MappingCell16)
        Me.spd01.SettingCells.Add(MappingCell17)
        Me.spd01.SettingCells.Add(MappingCell18)
        Me.spd01.SettingCells.Add(MappingCell19)
        Me.spd01.SettingCells.Add(MappingCell20)
        Me.spd01.SettingCells.Add(MappingCell21)
        Me.spd01.SettingCells.Add(MappingCell22)
        Me.spd01.SettingCells.Add(MappingCell23)
        Me.spd01.SettingCells.Add(MappingCell24)
        Me.spd01.SettingCells.Add(MappingCell25)
        Me.spd01.SettingCells.Add(MappingCell26)
        Me.spd01.SettingCells.Add(MappingCell27)
        Me.spd01.SettingCells.Add(MappingCell28)
        Me.spd01.SettingCells.Add(MappingCell29)
        Me.spd01.SettingCells.Add(MappingCell30)
        Me.spd01.SettingCells.Add(MappingCell31)
        Me.spd01.SettingCells.Add(MappingCell32)
        Me.spd01.SettingCells.Add(MappingCell33)
        Me.spd01.SettingCells.Add(MappingCell34)
        Me.spd01.Size = New System.Drawing.Size(965, 158)
        Me.spd01.TabIndex = 1
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(944, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 137)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = True
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripMenuItem7, Me.ToolStripMenuItem8, Me.ToolStripMenuItem9, Me.ToolStripMenuItem10, Me.ToolStripMenuItem11})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(197, 246)
        Me.ContextMenuStrip1.Text = "試合の部"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem1.Text = "最短試合時間を追加"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem2.Text = "最長試合時間を追加"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem3.Text = "最長延長時間を追加"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem4.Text = "最長延長回数を追加"
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem5.Text = "最多安打試合を追加"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem6.Text = "最小安打試合を追加"
        '
        'ToolStripMenuItem7
        '
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        Me.ToolStripMenuItem7.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem7.Text = "最多得点試合を追加"
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem8.Text = "最多盗塁試合を追加"
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem9.Text = "最多犠打試合を追加"
        '
        'ToolStripMenuItem10
        '
        Me.ToolStripMenuItem10.Name = "ToolStripMenuItem10"
        Me.ToolStripMenuItem10.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem10.Text = "最多四死球試合を追加"
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(196, 22)
        Me.ToolStripMenuItem11.Text = "最多三振試合を追加"
        '
        'btn03
        '
        Me.btn03.Location = New System.Drawing.Point(157, 373)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(50, 24)
        Me.btn03.TabIndex = 8
        Me.btn03.Text = "削除"
        Me.btn03.UseVisualStyleBackColor = True
        '
        'lbl03
        '
        Me.lbl03.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl03.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl03.ForeColor = System.Drawing.Color.White
        Me.lbl03.ItemHeadline = True
        Me.lbl03.Location = New System.Drawing.Point(10, 189)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 3
        Me.lbl03.Tag = ""
        Me.lbl03.Text = "投手の部"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'btn02
        '
        Me.btn02.Location = New System.Drawing.Point(157, 188)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(50, 24)
        Me.btn02.TabIndex = 5
        Me.btn02.Text = "削除"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'btn01
        '
        Me.btn01.Location = New System.Drawing.Point(157, 3)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(50, 24)
        Me.btn01.TabIndex = 2
        Me.btn01.Text = "削除"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'spd03
        '
        Me.spd03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd03.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd03.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement24.Lock = True
        ColumnElement24.Width = 30
        ColumnElement25.Width = 172
        ColumnElement26.Width = 50
        ColumnElement2.Width = 338
        ColumnElement6.Width = 205
        ColumnElement7.Width = 45
        ColumnElement8.Width = 60
        ColumnElement10.Width = 0
        ColumnElement36.Width = 0
        ColumnElement37.Width = 0
        Me.spd03.Columns.Add(ColumnElement24)
        Me.spd03.Columns.Add(ColumnElement25)
        Me.spd03.Columns.Add(ColumnElement26)
        Me.spd03.Columns.Add(ColumnElement2)
        Me.spd03.Columns.Add(ColumnElement6)
        Me.spd03.Columns.Add(ColumnElement7)
        Me.spd03.Columns.Add(ColumnElement8)
        Me.spd03.Columns.Add(ColumnElement9)
        Me.spd03.Columns.Add(ColumnElement10)
        Me.spd03.Columns.Add(ColumnElement36)
        Me.spd03.Columns.Add(ColumnElement37)
        Me.spd03.ContextMenuStrip = Me.ContextMenuStrip3
        Me.spd03.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd03.HorizontalScroll.AutoRedraw = True
        Me.spd03.HorizontalScroll.Enabled = True
        Me.spd03.HorizontalScroll.LargeChange = 914
        Me.spd03.HorizontalScroll.Location = New System.Drawing.Point(0, 137)
        Me.spd03.HorizontalScroll.Maximum = 970
        Me.spd03.HorizontalScroll.Name = "hScrollBar"
        Me.spd03.HorizontalScroll.Size = New System.Drawing.Size(944, 17)
        Me.spd03.HorizontalScroll.TabIndex = 16
        Me.spd03.HorizontalScroll.Visible = True
        Me.spd03.Location = New System.Drawing.Point(10, 397)
        Me.spd03.Margin = New System.Windows.Forms.Padding(4)
        Me.spd03.Name = "spd03"
        Me.spd03.NumberingMapItem = "NO"
        Me.spd03.RecordCount = 1
        RowElement7.Height = 23
        RowElement7.Lock = True
        RowElement8.Lock = True
        Me.spd03.Rows.Add(RowElement7)
        Me.spd03.Rows.Add(RowElement8)
        Me.spd03.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.[Single]
        MappingCell66.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell66.Column = 0
        MappingCell66.ForeColor = System.Drawing.Color.White
        MappingCell66.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell66.Row = 0
        MappingCell66.Text = "No."
        MappingCell66.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell67.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell67.Column = 1
        MappingCell67.ForeColor = System.Drawing.Color.White
        MappingCell67.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell67.Row = 0
        MappingCell67.Text = "項目"
        MappingCell67.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell68.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell68.Column = 2
        MappingCell68.ForeColor = System.Drawing.Color.White
        MappingCell68.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell68.Row = 0
        MappingCell68.Text = "記録"
        MappingCell68.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell69.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell69.Column = 3
        MappingCell69.ForeColor = System.Drawing.Color.White
        MappingCell69.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell69.Row = 0
        MappingCell69.Text = "該当チーム名/該当選手名（チーム名）"
        MappingCell69.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell70.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell70.Column = 4
        MappingCell70.ForeColor = System.Drawing.Color.White
        MappingCell70.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell70.Row = 0
        MappingCell70.Text = "相手チーム名"
        MappingCell70.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell71.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell71.Column = 5
        MappingCell71.ForeColor = System.Drawing.Color.White
        MappingCell71.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell71.Row = 0
        MappingCell71.Text = "年度"
        MappingCell71.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell72.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell72.Column = 6
        MappingCell72.ForeColor = System.Drawing.Color.White
        MappingCell72.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell72.Row = 0
        MappingCell72.Text = "試合番号"
        MappingCell72.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell73.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell73.Column = 7
        MappingCell73.ForeColor = System.Drawing.Color.White
        MappingCell73.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell73.Row = 0
        MappingCell73.Text = "ｲﾆﾝｸﾞ"
        MappingCell73.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell74.Column = 8
        MappingCell74.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell74.Row = 0
        MappingCell74.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell75.Column = 9
        MappingCell75.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell75.Row = 0
        MappingCell75.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell76.Column = 10
        MappingCell76.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell76.Row = 0
        MappingCell76.Text = "入力可否KBN"
        MappingCell76.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell77.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell77.Column = 0
        MappingCell77.ForeColor = System.Drawing.Color.White
        MappingCell77.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell77.MappingName = "NO"
        MappingCell77.Row = 1
        MappingCell77.TabStop = False
        MappingCell77.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell78.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell78.Column = 1
        MappingCell78.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell78.MappingName = "項目"
        MappingCell78.Row = 1
        MappingCell78.TabStop = False
        MappingCell78.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell79.Column = 2
        MappingCell79.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.ImeSuspend
        MappingCell79.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell79.MappingName = "記録"
        MappingCell79.Row = 1
        MappingCell79.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell79.WordWrap = False
        MappingCell80.Column = 3
        MappingCell80.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell80.MappingName = "チーム名１"
        MappingCell80.Row = 1
        MappingCell80.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell80.WordWrap = False
        MappingCell81.Column = 4
        MappingCell81.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell81.MappingName = "チーム名２"
        MappingCell81.Row = 1
        MappingCell81.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell81.WordWrap = False
        MappingCell82.Column = 5
        MappingCell82.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell82.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell82.MappingName = "年度"
        MappingCell82.Row = 1
        MappingCell82.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell82.WordWrap = False
        MappingCell83.Column = 6
        MappingCell83.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.HanAlphabet
        MappingCell83.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell83.MappingName = "試合番号"
        MappingCell83.Row = 1
        MappingCell83.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell83.WordWrap = False
        MappingCell84.Column = 7
        MappingCell84.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell84.MappingName = "イニング"
        MappingCell84.Row = 1
        MappingCell84.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell84.WordWrap = False
        MappingCell85.Column = 8
        MappingCell85.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell85.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell85.MappingName = "項目ID"
        MappingCell85.Row = 1
        MappingCell85.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell86.Column = 9
        MappingCell86.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell86.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell86.MappingName = "区分"
        MappingCell86.Row = 1
        MappingCell86.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell3.Column = 10
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell3.MappingName = "入力可否"
        MappingCell3.Row = 1
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd03.SettingCells.Add(MappingCell66)
        Me.spd03.SettingCells.Add(MappingCell67)
        Me.spd03.SettingCells.Add(MappingCell68)
        Me.spd03.SettingCells.Add(MappingCell69)
        Me.spd03.SettingCells.Add(MappingCell70)
        Me.spd03.SettingCells.Add(MappingCell71)
        Me.spd03.SettingCells.Add(MappingCell72)
        Me.spd03.SettingCells.Add(MappingCell73)
        Me.spd03.SettingCells.Add(MappingCell74)
        Me.spd03.SettingCells.Add(MappingCell75)
        Me.spd03.SettingCells.Add(MappingCell76)
        Me.spd03.SettingCells.Add(MappingCell77)
        Me.spd03.SettingCells.Add(MappingCell78)
        Me.spd03.SettingCells.Add(MappingCell79)
        Me.spd03.SettingCells.Add(MappingCell80)
        Me.spd03.SettingCells.Add(MappingCell81)
        Me.spd03.SettingCells.Add(MappingCell82)
        Me.spd03.SettingCells.Add(MappingCell83)
        Me.spd03.SettingCells.Add(MappingCell84)
        Me.spd03.SettingCells.Add(MappingCell85)
        Me.spd03.SettingCells.Add(MappingCell86)
        Me.spd03.SettingCells.Add(MappingCell3)
        Me.spd03.Size = New System.Drawing.Size(965, 158)
        Me.spd03.TabIndex = 7
        Me.spd03.TitleColumnCount = 1
        Me.spd03.TitleRowCount = 1
        Me.spd03.TitleRowSelectKeepOut = True
        Me.spd03.VerticalScroll.AutoRedraw = True
        Me.spd03.VerticalScroll.Enabled = False
        Me.spd03.VerticalScroll.Location = New System.Drawing.Point(944, 0)
        Me.spd03.VerticalScroll.Name = "vScrollBar"
        Me.spd03.VerticalScroll.Size = New System.Drawing.Size(17, 137)
        Me.spd03.VerticalScroll.TabIndex = 17
        Me.spd03.VerticalScroll.Visible = True
        Me.spd03.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd03.ZebraStripeMode = True
        '
        'ContextMenuStrip3
        '
        Me.ContextMenuStrip3.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem20, Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripMenuItem23, Me.ToolStripMenuItem24, Me.ToolStripMenuItem25, Me.ToolStripMenuItem26, Me.ToolStripMenuItem27, Me.ToolStripMenuItem28, Me.ToolStripMenuItem29, Me.ToolStripMenuItem30, Me.ToolStripMenuItem31, Me.ToolStripMenuItem32, Me.ToolStripMenuItem33, Me.ToolStripMenuItem34, Me.ToolStripMenuItem35, Me.ToolStripMenuItem36, Me.ToolStripMenuItem37, Me.ToolStripMenuItem38, Me.ToolStripMenuItem39, Me.ToolStripMenuItem40, Me.ToolStripMenuItem41, Me.ToolStripMenuItem42, Me.ToolStripMenuItem43, Me.ToolStripMenuItem44, Me.ToolStripMenuItem45, Me.ToolStripMenuItem46, Me.ToolStripMenuItem47, Me.ToolStripMenuItem48, Me.ToolStripMenuItem49})
        Me.ContextMenuStrip3.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip3.Size = New System.Drawing.Size(262, 664)
        Me.ContextMenuStrip3.Text = "打撃の部"
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem20.Text = "最高打率(チーム・1試合)を追加"
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem21.Text = "最高打率(個人・大会)を追加"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem22.Text = "最多打点数(個人・1試合)を追加"
        '
        'ToolStripMenuItem23
        '
        Me.ToolStripMenuItem23.Name = "ToolStripMenuItem23"
        Me.ToolStripMenuItem23.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem23.Text = "最多打点数(チーム・1試合)を追加"
        '
        'ToolStripMenuItem24
        '
        Me.ToolStripMenuItem24.Name = "ToolStripMenuItem24"
        Me.ToolStripMenuItem24.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem24.Text = "最多打点数(1イニング)を追加"
        '
        'ToolStripMenuItem25
        '
        Me.ToolStripMenuItem25.Name = "ToolStripMenuItem25"
        Me.ToolStripMenuItem25.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem25.Text = "最多得点(個人・1試合)を追加"
        '
        'ToolStripMenuItem26
        '
        Me.ToolStripMenuItem26.Name = "ToolStripMenuItem26"
        Me.ToolStripMenuItem26.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem26.Text = "最多得点(チーム・1試合)を追加"
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem27.Text = "最多得点(1イニング)を追加"
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem28.Text = "最多本塁打(個人・1試合)を追加"
        '
        'ToolStripMenuItem29
        '
        Me.ToolStripMenuItem29.Name = "ToolStripMenuItem29"
        Me.ToolStripMenuItem29.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem29.Text = "最多本塁打(チーム・1試合)を追加"
        '
        'ToolStripMenuItem30
        '
        Me.ToolStripMenuItem30.Name = "ToolStripMenuItem30"
        Me.ToolStripMenuItem30.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem30.Text = "最多本塁打(1イニング)を追加"
        '
        'ToolStripMenuItem31
        '
        Me.ToolStripMenuItem31.Name = "ToolStripMenuItem31"
        Me.ToolStripMenuItem31.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem31.Text = "最多本塁打(本塁打･大会)を追加"
        '
        'ToolStripMenuItem32
        '
        Me.ToolStripMenuItem32.Name = "ToolStripMenuItem32"
        Me.ToolStripMenuItem32.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem32.Text = "最多本塁打(チーム･大会)を追加"
        '
        'ToolStripMenuItem33
        '
        Me.ToolStripMenuItem33.Name = "ToolStripMenuItem33"
        Me.ToolStripMenuItem33.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem33.Text = "最多本塁打(個人･大会)を追加"
        '
        'ToolStripMenuItem34
        '
        Me.ToolStripMenuItem34.Name = "ToolStripMenuItem34"
        Me.ToolStripMenuItem34.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem34.Text = "満塁本塁打を追加"
        '
        'ToolStripMenuItem35
        '
        Me.ToolStripMenuItem35.Name = "ToolStripMenuItem35"
        Me.ToolStripMenuItem35.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem35.Text = "最多三塁打(個人・1試合)を追加"
        '
        'ToolStripMenuItem36
        '
        Me.ToolStripMenuItem36.Name = "ToolStripMenuItem36"
        Me.ToolStripMenuItem36.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem36.Text = "最多三塁打(チーム・1試合)を追加"
        '
        'ToolStripMenuItem37
        '
        Me.ToolStripMenuItem37.Name = "ToolStripMenuItem37"
        Me.ToolStripMenuItem37.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem37.Text = "最多三塁打(1イニング)を追加"
        '
        'ToolStripMenuItem38
        '
        Me.ToolStripMenuItem38.Name = "ToolStripMenuItem38"
        Me.ToolStripMenuItem38.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem38.Text = "最多二塁打(個人・1試合)を追加"
        '
        'ToolStripMenuItem39
        '
        Me.ToolStripMenuItem39.Name = "ToolStripMenuItem39"
        Me.ToolStripMenuItem39.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem39.Text = "最多二塁打(チーム・1試合)を追加"
        '
        'ToolStripMenuItem40
        '
        Me.ToolStripMenuItem40.Name = "ToolStripMenuItem40"
        Me.ToolStripMenuItem40.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem40.Text = "最多二塁打(1イニング)を追加"
        '
        'ToolStripMenuItem41
        '
        Me.ToolStripMenuItem41.Name = "ToolStripMenuItem41"
        Me.ToolStripMenuItem41.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem41.Text = "最多安打数(個人・1試合)を追加"
        '
        'ToolStripMenuItem42
        '
        Me.ToolStripMenuItem42.Name = "ToolStripMenuItem42"
        Me.ToolStripMenuItem42.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem42.Text = "最多安打数(チーム・1試合)を追加"
        '
        'ToolStripMenuItem43
        '
        Me.ToolStripMenuItem43.Name = "ToolStripMenuItem43"
        Me.ToolStripMenuItem43.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem43.Text = "最多安打数(1イニング)を追加"
        '
        'ToolStripMenuItem44
        '
        Me.ToolStripMenuItem44.Name = "ToolStripMenuItem44"
        Me.ToolStripMenuItem44.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem44.Text = "連続安打数(個人)を追加"
        '
        'ToolStripMenuItem45
        '
        Me.ToolStripMenuItem45.Name = "ToolStripMenuItem45"
        Me.ToolStripMenuItem45.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem45.Text = "連続安打数(チーム)を追加"
        '
        'ToolStripMenuItem46
        '
        Me.ToolStripMenuItem46.Name = "ToolStripMenuItem46"
        Me.ToolStripMenuItem46.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem46.Text = "サイクルヒットを追加"
        '
        'ToolStripMenuItem47
        '
        Me.ToolStripMenuItem47.Name = "ToolStripMenuItem47"
        Me.ToolStripMenuItem47.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem47.Text = "最多盗塁数(個人・1試合)を追加"
        '
        'ToolStripMenuItem48
        '
        Me.ToolStripMenuItem48.Name = "ToolStripMenuItem48"
        Me.ToolStripMenuItem48.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem48.Text = "最多盗塁数(チーム・1試合)を追加"
        '
        'ToolStripMenuItem49
        '
        Me.ToolStripMenuItem49.Name = "ToolStripMenuItem49"
        Me.ToolStripMenuItem49.Size = New System.Drawing.Size(261, 22)
        Me.ToolStripMenuItem49.Text = "最多盗塁数(1イニング)を追加"
        '
        'spd02
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd02.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd02.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        ColumnElement3.Lock = True
        ColumnElement3.Width = 30
        ColumnElement4.Width = 172
        ColumnElement69.Width = 50
        ColumnElement70.Width = 338
        ColumnElement71.Width = 205
        ColumnElement72.Width = 45
        ColumnElement73.Width = 60
        ColumnElement74.Width = 0
        ColumnElement75.Width = 0
        ColumnElement76.Width = 0
        Me.spd02.Columns.Add(ColumnElement3)
        Me.spd02.Columns.Add(ColumnElement4)
        Me.spd02.Columns.Add(ColumnElement69)
        Me.spd02.Columns.Add(ColumnElement70)
        Me.spd02.Columns.Add(ColumnElement71)
        Me.spd02.Columns.Add(ColumnElement72)
        Me.spd02.Columns.Add(ColumnElement73)
        Me.spd02.Columns.Add(ColumnElement74)
        Me.spd02.Columns.Add(ColumnElement75)
        Me.spd02.Columns.Add(ColumnElement76)
        Me.spd02.ContextMenuStrip = Me.ContextMenuStrip2
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.LargeChange = 871
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(0, 137)
        Me.spd02.HorizontalScroll.Maximum = 871
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(944, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = True
        Me.spd02.Location = New System.Drawing.Point(10, 212)
        Me.spd02.Margin = New System.Windows.Forms.Padding(4)
        Me.spd02.Name = "spd02"
        Me.spd02.NumberingMapItem = "NO"
        Me.spd02.RecordCount = 1
        RowElement1.Height = 23
        RowElement1.Lock = True
        RowElement2.Lock = True
        Me.spd02.Rows.Add(RowElement1)
        Me.spd02.Rows.Add(RowElement2)
        Me.spd02.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.[Single]
        MappingCell93.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell93.Column = 0
        MappingCell93.ForeColor = System.Drawing.Color.White
        MappingCell93.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell93.Row = 0
        MappingCell93.Text = "No."
        MappingCell93.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell94.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell94.Column = 1
        MappingCell94.ForeColor = System.Drawing.Color.White
        MappingCell94.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell94.Row = 0
        MappingCell94.Text = "項目"
        MappingCell94.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell95.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell95.Column = 2
        MappingCell95.ForeColor = System.Drawing.Color.White
        MappingCell95.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell95.Row = 0
        MappingCell95.Text = "記録"
        MappingCell95.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell96.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell96.Column = 3
        MappingCell96.ForeColor = System.Drawing.Color.White
        MappingCell96.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell96.Row = 0
        MappingCell96.Text = "投手名（チーム名）"
        MappingCell96.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell97.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell97.Column = 4
        MappingCell97.ForeColor = System.Drawing.Color.White
        MappingCell97.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell97.Row = 0
        MappingCell97.Text = "相手チーム名"
        MappingCell97.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell98.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell98.Column = 5
        MappingCell98.ForeColor = System.Drawing.Color.White
        MappingCell98.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell98.Row = 0
        MappingCell98.Text = "年度"
        MappingCell98.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell99.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell99.Column = 6
        MappingCell99.ForeColor = System.Drawing.Color.White
        MappingCell99.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell99.Row = 0
        MappingCell99.Text = "試合番号"
        MappingCell99.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell100.Column = 7
        MappingCell100.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell100.Row = 0
        MappingCell100.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell101.Column = 8
        MappingCell101.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell101.Row = 0
        MappingCell101.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell102.Column = 9
        MappingCell102.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell102.Row = 0
        MappingCell102.Text = "入力可否KBN"
        MappingCell102.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell103.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        MappingCell103.Column = 0
        MappingCell103.ForeColor = System.Drawing.Color.White
        MappingCell103.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell103.MappingName = "NO"
        MappingCell103.Row = 1
        MappingCell103.TabStop = False
        MappingCell103.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell104.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        MappingCell104.Column = 1
        MappingCell104.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell104.MappingName = "項目"
        MappingCell104.Row = 1
        MappingCell104.TabStop = False
        MappingCell104.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell104.WordWrap = False
        MappingCell4.Column = 2
        MappingCell4.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell4.MappingName = "記録"
        MappingCell4.Row = 1
        MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell4.WordWrap = False
        MappingCell64.Column = 3
        MappingCell64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell64.MappingName = "チーム名１"
        MappingCell64.Row = 1
        MappingCell64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell64.WordWrap = False
        MappingCell65.Column = 4
        MappingCell65.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell65.MappingName = "チーム名２"
        MappingCell65.Row = 1
        MappingCell65.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell65.WordWrap = False
        MappingCell87.Column = 5
        MappingCell87.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell87.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell87.MappingName = "年度"
        MappingCell87.Row = 1
        MappingCell87.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell87.WordWrap = False
        MappingCell88.Column = 6
        MappingCell88.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell88.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell88.MappingName = "試合番号"
        MappingCell88.Row = 1
        MappingCell88.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell88.WordWrap = False
        MappingCell89.Column = 7
        MappingCell89.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell89.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell89.MappingName = "項目ID"
        MappingCell89.Row = 1
        MappingCell89.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell90.Column = 8
        MappingCell90.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        MappingCell90.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell90.MappingName = "区分"
        MappingCell90.Row = 1
        MappingCell90.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        MappingCell91.Column = 9
        MappingCell91.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        MappingCell91.MappingName = "入力可否"
        MappingCell91.Row = 1
        MappingCell91.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(MappingCell93)
        Me.spd02.SettingCells.Add(MappingCell94)
        Me.spd02.SettingCells.Add(MappingCell95)
        Me.spd02.SettingCells.Add(MappingCell96)
        Me.spd02.SettingCells.Add(MappingCell97)
        Me.spd02.SettingCells.Add(MappingCell98)
        Me.spd02.SettingCells.Add(MappingCell99)
        Me.spd02.SettingCells.Add(MappingCell100)
        Me.spd02.SettingCells.Add(MappingCell101)
        Me.spd02.SettingCells.Add(MappingCell102)
        Me.spd02.SettingCells.Add(MappingCell103)
        Me.spd02.SettingCells.Add(MappingCell104)
        Me.spd02.SettingCells.Add(MappingCell4)
        Me.spd02.SettingCells.Add(MappingCell64)
        Me.spd02.SettingCells.Add(MappingCell65)
        Me.spd02.SettingCells.Add(MappingCell87)
        Me.spd02.SettingCells.Add(MappingCell88)
        Me.spd02.SettingCells.Add(MappingCell89)
        Me.spd02.SettingCells.Add(MappingCell90)
        Me.spd02.SettingCells.Add(MappingCell91)
        Me.spd02.Size = New System.Drawing.Size(965, 158)
        Me.spd02.TabIndex = 4
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 1
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(944, 0)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 137)
        Me.spd02.VerticalScroll.TabIndex = 17
        Me.spd02.VerticalScroll.Visible = True
        Me.spd02.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd02.ZebraStripeMode = True
        '
        'ContextMenuStrip2
        '
        Me.ContextMenuStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem12, Me.ToolStripMenuItem13, Me.ToolStripMenuItem14, Me.ToolStripMenuItem15, Me.ToolStripMenuItem16, Me.ToolStripMenuItem17, Me.ToolStripMenuItem18, Me.ToolStripMenuItem19})
        Me.ContextMenuStrip2.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip2.Size = New System.Drawing.Size(231, 180)
        Me.ContextMenuStrip2.Text = "投手の部"
        '
        'ToolStripMenuItem12
        '
        Me.ToolStripMenuItem12.Name = "ToolStripMenuItem12"
        Me.ToolStripMenuItem12.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem12.Text = "完全試合を追加"
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem13.Text = "無安打無得点を追加"
        '
        'ToolStripMenuItem14
        '
        Me.ToolStripMenuItem14.Name = "ToolStripMenuItem14"
        Me.ToolStripMenuItem14.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem14.Text = "最多奪三振(1試合)を追加"
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem15.Text = "最多奪三振(延長試合)を追加"
        '
        'ToolStripMenuItem16
        '
        Me.ToolStripMenuItem16.Name = "ToolStripMenuItem16"
        Me.ToolStripMenuItem16.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem16.Text = "最多連続奪三振を追加"
        '
        'ToolStripMenuItem17
        '
        Me.ToolStripMenuItem17.Name = "ToolStripMenuItem17"
        Me.ToolStripMenuItem17.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem17.Text = "最少投球数(1試合)を追加"
        '
        'ToolStripMenuItem18
        '
        Me.ToolStripMenuItem18.Name = "ToolStripMenuItem18"
        Me.ToolStripMenuItem18.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem18.Text = "最多投球数(1試合)を追加"
        '
        'ToolStripMenuItem19
        '
        Me.ToolStripMenuItem19.Name = "ToolStripMenuItem19"
        Me.ToolStripMenuItem19.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem19.Text = "最多投球数(延長試合)を追加"
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(10, 374)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 6
        Me.lbl04.Tag = ""
        Me.lbl04.Text = "打撃の部"
        Me.lbl04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl04.UseMnemonic = False
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.lbl01)
        Me.pnl03.Controls.Add(Me.txt01)
        Me.pnl03.Controls.Add(Me.btn04)
        Me.pnl03.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl03.Location = New System.Drawing.Point(0, 0)
        Me.pnl03.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(990, 40)
        Me.pnl03.TabIndex = 0
        '
        'lbl01
        '
        Me.lbl01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl01.ItemHeadline = True
        Me.lbl01.Location = New System.Drawing.Point(74, 9)
        Me.lbl01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl01.Name = "lbl01"
        Me.lbl01.Size = New System.Drawing.Size(64, 22)
        Me.lbl01.TabIndex = 1
        Me.lbl01.Tag = ""
        Me.lbl01.Text = "年度"
        Me.lbl01.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl01.UseMnemonic = False
        '
        'txt01
        '
        Me.txt01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txt01.Location = New System.Drawing.Point(10, 7)
        Me.txt01.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.txt01.Name = "txt01"
        Me.txt01.ReadOnly = True
        Me.txt01.Size = New System.Drawing.Size(60, 22)
        Me.txt01.TabIndex = 0
        Me.txt01.Text = "XXXX"
        Me.txt01.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.txt01.Value = "XXXX"
        '
        'btn04
        '
        Me.btn04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btn04.Location = New System.Drawing.Point(146, 4)
        Me.btn04.Margin = New System.Windows.Forms.Padding(4)
        Me.btn04.Name = "btn04"
        Me.btn04.Size = New System.Drawing.Size(108, 29)
        Me.btn04.TabIndex = 2
        Me.btn04.Text = "今回の記録抽出"
        Me.btn04.UseVisualStyleBackColor = True
        '
        'pnl05
        '
        Me.pnl05.Controls.Add(Me.btnPrint)
        Me.pnl05.Controls.Add(Me.pnl06)
        Me.pnl05.Location = New System.Drawing.Point(9, 611)
        Me.pnl05.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl05.Name = "pnl05"
        Me.pnl05.Size = New System.Drawing.Size(994, 56)
        Me.pnl05.TabIndex = 0
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(3, 13)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(137, 29)
        Me.btnPrint.TabIndex = 3
        Me.btnPrint.Text = "今回の記録印刷(F3)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'pnl06
        '
        Me.pnl06.Controls.Add(Me.btnAdd)
        Me.pnl06.Controls.Add(Me.btnClose)
        Me.pnl06.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl06.Location = New System.Drawing.Point(449, 0)
        Me.pnl06.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl06.Name = "pnl06"
        Me.pnl06.Size = New System.Drawing.Size(545, 56)
        Me.pnl06.TabIndex = 0
        '
        'btnAdd
        '
        Me.btnAdd.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnAdd.Location = New System.Drawing.Point(331, 12)
        Me.btnAdd.Margin = New System.Windows.Forms.Padding(4)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(100, 29)
        Me.btnAdd.TabIndex = 0
        Me.btnAdd.Text = "更新(F10)"
        Me.btnAdd.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.btnClose.Location = New System.Drawing.Point(439, 12)
        Me.btnClose.Margin = New System.Windows.Forms.Padding(4)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(100, 29)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "終了(F12)"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'Body
        '
        FxBodyControl3.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl3)
        Me.Body.DefaultFocus = Me.btn04
        '
        'SBR017
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1016, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Name = "SBR017"
        Me.Text = "印刷画面"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl01.ResumeLayout(False)
        Me.pnl02.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.pnl04.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl03.PerformLayout()
        Me.pnl05.ResumeLayout(False)
        Me.pnl06.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
