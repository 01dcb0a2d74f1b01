Partial Class SBR018
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim FxSsColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsRowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxSsRowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxSsCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsRowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxSsRowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxSsCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsColumnElement23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement25 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement26 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement27 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement28 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement29 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement30 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement31 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsColumnElement32 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement
        Dim FxSsRowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxSsRowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement
        Dim FxSsCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell58 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell59 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell60 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell61 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell62 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell63 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxSsCell64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl
        Me.pnl02 = New NC.Fx.Windows.Forms.FxPanel
        Me.FxLabel2 = New NC.Fx.Windows.Forms.FxLabel
        Me.FxLabel1 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl05 = New NC.Fx.Windows.Forms.FxLabel
        Me.btn03 = New NC.Fx.Windows.Forms.FxButton
        Me.lbl02 = New NC.Fx.Windows.Forms.FxLabel
        Me.btn02 = New NC.Fx.Windows.Forms.FxButton
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        Me.btn01 = New NC.Fx.Windows.Forms.FxButton
        Me.lbl04 = New NC.Fx.Windows.Forms.FxLabel
        Me.lbl03 = New NC.Fx.Windows.Forms.FxLabel
        Me.spd02 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.ContextMenuStrip2 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem14 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem16 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem17 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.spd03 = New NC.Fx.Windows.Forms.FxSpread.FxSpread
        Me.ContextMenuStrip3 = New System.Windows.Forms.ContextMenuStrip(Me.components)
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
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel
        Me.pnl03 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnxlsIN = New NC.Fx.Windows.Forms.FxButton
        Me.btnxls = New NC.Fx.Windows.Forms.FxButton
        Me.btnPrint = New NC.Fx.Windows.Forms.FxButton
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton
        Me.pnl02.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.ContextMenuStrip2.SuspendLayout()
        Me.ContextMenuStrip3.SuspendLayout()
        Me.pnl01.SuspendLayout()
        Me.pnl03.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMode
        '
        Me.txtMode.TabIndex = 7
        '
        'txtPitcherCatcherMaxCount
        '
        Me.txtPitcherCatcherMaxCount.TabIndex = 8
        '
        'txtLongHitMaxCount
        '
        Me.txtLongHitMaxCount.TabIndex = 4
        '
        'txtMyteam
        '
        Me.txtMyteam.TabIndex = 3
        '
        'txtMyteamNM
        '
        Me.txtMyteamNM.TabIndex = 2
        '
        'txtGameStyle
        '
        Me.txtGameStyle.TabIndex = 0
        '
        'pnl02
        '
        Me.pnl02.BackColor = System.Drawing.Color.White
        Me.pnl02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl02.Controls.Add(Me.FxLabel2)
        Me.pnl02.Controls.Add(Me.FxLabel1)
        Me.pnl02.Controls.Add(Me.lbl05)
        Me.pnl02.Controls.Add(Me.btn03)
        Me.pnl02.Controls.Add(Me.lbl02)
        Me.pnl02.Controls.Add(Me.btn02)
        Me.pnl02.Controls.Add(Me.spd01)
        Me.pnl02.Controls.Add(Me.btn01)
        Me.pnl02.Controls.Add(Me.lbl04)
        Me.pnl02.Controls.Add(Me.lbl03)
        Me.pnl02.Controls.Add(Me.spd02)
        Me.pnl02.Controls.Add(Me.spd03)
        Me.pnl02.Location = New System.Drawing.Point(9, 9)
        Me.pnl02.Name = "pnl02"
        Me.pnl02.Size = New System.Drawing.Size(994, 602)
        Me.pnl02.TabIndex = 0
        '
        'FxLabel2
        '
        Me.FxLabel2.AutoSize = True
        Me.FxLabel2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel2.ForeColor = System.Drawing.Color.Blue
        Me.FxLabel2.ItemHeadline = True
        Me.FxLabel2.Location = New System.Drawing.Point(515, 406)
        Me.FxLabel2.Name = "FxLabel2"
        Me.FxLabel2.Size = New System.Drawing.Size(279, 15)
        Me.FxLabel2.TabIndex = 11
        Me.FxLabel2.Text = "行の追加は、表の中を右クリックしてください"
        Me.FxLabel2.UseMnemonic = False
        '
        'FxLabel1
        '
        Me.FxLabel1.AutoSize = True
        Me.FxLabel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxLabel1.ForeColor = System.Drawing.Color.Blue
        Me.FxLabel1.ItemHeadline = True
        Me.FxLabel1.Location = New System.Drawing.Point(515, 207)
        Me.FxLabel1.Name = "FxLabel1"
        Me.FxLabel1.Size = New System.Drawing.Size(279, 15)
        Me.FxLabel1.TabIndex = 10
        Me.FxLabel1.Text = "行の追加は、表の中を右クリックしてください"
        Me.FxLabel1.UseMnemonic = False
        '
        'lbl05
        '
        Me.lbl05.AutoSize = True
        Me.lbl05.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl05.ForeColor = System.Drawing.Color.Blue
        Me.lbl05.ItemHeadline = True
        Me.lbl05.Location = New System.Drawing.Point(515, 8)
        Me.lbl05.Name = "lbl05"
        Me.lbl05.Size = New System.Drawing.Size(279, 15)
        Me.lbl05.TabIndex = 9
        Me.lbl05.Text = "行の追加は、表の中を右クリックしてください"
        Me.lbl05.UseMnemonic = False
        '
        'btn03
        '
        Me.btn03.Location = New System.Drawing.Point(157, 401)
        Me.btn03.Name = "btn03"
        Me.btn03.Size = New System.Drawing.Size(50, 24)
        Me.btn03.TabIndex = 8
        Me.btn03.Text = "削除"
        Me.btn03.UseVisualStyleBackColor = True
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
        'btn02
        '
        Me.btn02.Location = New System.Drawing.Point(157, 202)
        Me.btn02.Name = "btn02"
        Me.btn02.Size = New System.Drawing.Size(50, 24)
        Me.btn02.TabIndex = 5
        Me.btn02.Text = "削除"
        Me.btn02.UseVisualStyleBackColor = True
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.TopCell
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.BottomCell
        FxSsColumnElement1.Lock = True
        FxSsColumnElement1.Width = 30
        FxSsColumnElement2.Width = 172
        FxSsColumnElement3.Width = 50
        FxSsColumnElement4.Width = 43
        FxSsColumnElement5.Width = 210
        FxSsColumnElement6.Width = 40
        FxSsColumnElement7.Width = 40
        FxSsColumnElement8.Width = 210
        FxSsColumnElement9.Width = 43
        FxSsColumnElement10.Width = 45
        FxSsColumnElement11.Width = 60
        FxSsColumnElement12.Width = 0
        FxSsColumnElement13.Width = 0
        Me.spd01.Columns.Add(FxSsColumnElement1)
        Me.spd01.Columns.Add(FxSsColumnElement2)
        Me.spd01.Columns.Add(FxSsColumnElement3)
        Me.spd01.Columns.Add(FxSsColumnElement4)
        Me.spd01.Columns.Add(FxSsColumnElement5)
        Me.spd01.Columns.Add(FxSsColumnElement6)
        Me.spd01.Columns.Add(FxSsColumnElement7)
        Me.spd01.Columns.Add(FxSsColumnElement8)
        Me.spd01.Columns.Add(FxSsColumnElement9)
        Me.spd01.Columns.Add(FxSsColumnElement10)
        Me.spd01.Columns.Add(FxSsColumnElement11)
        Me.spd01.Columns.Add(FxSsColumnElement12)
        Me.spd01.Columns.Add(FxSsColumnElement13)
        Me.spd01.ContextMenuStrip = Me.ContextMenuStrip1
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 835
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(0, 151)
        Me.spd01.HorizontalScroll.Maximum = 840
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(944, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = True
        Me.spd01.Location = New System.Drawing.Point(10, 27)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4)
        Me.spd01.Name = "spd01"
        Me.spd01.NumberingMapItem = "NO"
        Me.spd01.RecordCount = 1
        FxSsRowElement1.Height = 23
        FxSsRowElement1.Lock = True
        FxSsRowElement2.Lock = True
        Me.spd01.Rows.Add(FxSsRowElement1)
        Me.spd01.Rows.Add(FxSsRowElement2)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleCell
        FxSsCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell1.Column = 0
        FxSsCell1.ForeColor = System.Drawing.Color.White
        FxSsCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell1.Row = 0
        FxSsCell1.Text = "No."
        FxSsCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell2.Column = 1
        FxSsCell2.ForeColor = System.Drawing.Color.White
        FxSsCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell2.Row = 0
        FxSsCell2.Text = "項目"
        FxSsCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell3.Column = 2
        FxSsCell3.ForeColor = System.Drawing.Color.White
        FxSsCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell3.Row = 0
        FxSsCell3.Text = "記録"
        FxSsCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell4.Column = 3
        FxSsCell4.ForeColor = System.Drawing.Color.White
        FxSsCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell4.Row = 0
        FxSsCell4.Text = "内訳"
        FxSsCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell5.Column = 4
        FxSsCell5.ForeColor = System.Drawing.Color.White
        FxSsCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell5.Row = 0
        FxSsCell5.Text = "先攻チーム名"
        FxSsCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell6.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell6.Column = 5
        FxSsCell6.ForeColor = System.Drawing.Color.White
        FxSsCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell6.Row = 0
        FxSsCell6.Text = "得点"
        FxSsCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell7.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell7.Column = 6
        FxSsCell7.ForeColor = System.Drawing.Color.White
        FxSsCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell7.Row = 0
        FxSsCell7.Text = "得点"
        FxSsCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell8.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell8.Column = 7
        FxSsCell8.ForeColor = System.Drawing.Color.White
        FxSsCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell8.Row = 0
        FxSsCell8.Text = "後攻チーム名"
        FxSsCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell9.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell9.Column = 8
        FxSsCell9.ForeColor = System.Drawing.Color.White
        FxSsCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell9.Row = 0
        FxSsCell9.Text = "内訳"
        FxSsCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell10.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell10.Column = 9
        FxSsCell10.ForeColor = System.Drawing.Color.White
        FxSsCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell10.Row = 0
        FxSsCell10.Text = "年度"
        FxSsCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell11.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell11.Column = 10
        FxSsCell11.ForeColor = System.Drawing.Color.White
        FxSsCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell11.Row = 0
        FxSsCell11.Text = "試合番号"
        FxSsCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell12.Column = 11
        FxSsCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell12.Row = 0
        FxSsCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell13.Column = 12
        FxSsCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell13.Row = 0
        FxSsCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell14.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell14.Column = 0
        FxSsCell14.ForeColor = System.Drawing.Color.White
        FxSsCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell14.MappingName = "NO"
        FxSsCell14.Row = 1
        FxSsCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell15.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        FxSsCell15.Column = 1
        FxSsCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell15.MappingName = "項目"
        FxSsCell15.Row = 1
        FxSsCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell15.WordWrap = False
        FxSsCell16.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell16.Column = 2
        FxSsCell16.Edit = True
        FxSsCell16.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.InputMode_AlphaNumeric
        FxSsCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell16.MappingName = "記録"
        FxSsCell16.Row = 1
        FxSsCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell16.WordWrap = False
        FxSsCell17.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell17.Column = 3
        FxSsCell17.Edit = True
        FxSsCell17.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell17.MappingName = "記録１"
        FxSsCell17.Row = 1
        FxSsCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell18.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell18.Column = 4
        FxSsCell18.Edit = True
        FxSsCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell18.MappingName = "チーム名１"
        FxSsCell18.Row = 1
        FxSsCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell18.WordWrap = False
        FxSsCell19.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell19.Column = 5
        FxSsCell19.Edit = True
        FxSsCell19.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell19.MappingName = "先合計"
        FxSsCell19.Row = 1
        FxSsCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell19.WordWrap = False
        FxSsCell20.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell20.Column = 6
        FxSsCell20.Edit = True
        FxSsCell20.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell20.MappingName = "後合計"
        FxSsCell20.Row = 1
        FxSsCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell20.WordWrap = False
        FxSsCell21.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell21.Column = 7
        FxSsCell21.Edit = True
        FxSsCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell21.MappingName = "チーム名２"
        FxSsCell21.Row = 1
        FxSsCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell21.WordWrap = False
        FxSsCell22.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell22.Column = 8
        FxSsCell22.Edit = True
        FxSsCell22.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell22.MappingName = "記録２"
        FxSsCell22.Row = 1
        FxSsCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell23.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell23.Column = 9
        FxSsCell23.Edit = True
        FxSsCell23.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell23.MappingName = "年度"
        FxSsCell23.Row = 1
        FxSsCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell23.WordWrap = False
        FxSsCell24.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell24.Column = 10
        FxSsCell24.Edit = True
        FxSsCell24.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell24.MappingName = "試合番号"
        FxSsCell24.Row = 1
        FxSsCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell24.WordWrap = False
        FxSsCell25.Column = 11
        FxSsCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell25.MappingName = "項目ID"
        FxSsCell25.Row = 1
        FxSsCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell26.Column = 12
        FxSsCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell26.MappingName = "区分"
        FxSsCell26.Row = 1
        FxSsCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(FxSsCell1)
        Me.spd01.SettingCells.Add(FxSsCell2)
        Me.spd01.SettingCells.Add(FxSsCell3)
        Me.spd01.SettingCells.Add(FxSsCell4)
        Me.spd01.SettingCells.Add(FxSsCell5)
        Me.spd01.SettingCells.Add(FxSsCell6)
        Me.spd01.SettingCells.Add(FxSsCell7)
        Me.spd01.SettingCells.Add(FxSsCell8)
        Me.spd01.SettingCells.Add(FxSsCell9)
        Me.spd01.SettingCells.Add(FxSsCell10)
        Me.spd01.SettingCells.Add(FxSsCell11)
        Me.spd01.SettingCells.Add(FxSsCell12)
        Me.spd01.SettingCells.Add(FxSsCell13)
        Me.spd01.SettingCells.Add(FxSsCell14)
        Me.spd01.SettingCells.Add(FxSsCell15)
        Me.spd01.SettingCells.Add(FxSsCell16)
        Me.spd01.SettingCells.Add(FxSsCell17)
        Me.spd01.SettingCells.Add(FxSsCell18)
        Me.spd01.SettingCells.Add(FxSsCell19)
        Me.spd01.SettingCells.Add(FxSsCell20)
        Me.spd01.SettingCells.Add(FxSsCell21)
        Me.spd01.SettingCells.Add(FxSsCell22)
        Me.spd01.SettingCells.Add(FxSsCell23)
        Me.spd01.SettingCells.Add(FxSsCell24)
        Me.spd01.SettingCells.Add(FxSsCell25)
        Me.spd01.SettingCells.Add(FxSsCell26)
        Me.spd01.Size = New System.Drawing.Size(965, 172)
        Me.spd01.TabIndex = 1
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(944, 0)
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 151)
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
        'btn01
        '
        Me.btn01.Location = New System.Drawing.Point(157, 3)
        Me.btn01.Name = "btn01"
        Me.btn01.Size = New System.Drawing.Size(50, 24)
        Me.btn01.TabIndex = 2
        Me.btn01.Text = "削除"
        Me.btn01.UseVisualStyleBackColor = True
        '
        'lbl04
        '
        Me.lbl04.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        Me.lbl04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lbl04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl04.ForeColor = System.Drawing.Color.White
        Me.lbl04.ItemHeadline = True
        Me.lbl04.Location = New System.Drawing.Point(10, 402)
        Me.lbl04.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl04.Name = "lbl04"
        Me.lbl04.Size = New System.Drawing.Size(140, 22)
        Me.lbl04.TabIndex = 6
        Me.lbl04.Tag = ""
        Me.lbl04.Text = "打撃の部"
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
        Me.lbl03.Location = New System.Drawing.Point(10, 203)
        Me.lbl03.Margin = New System.Windows.Forms.Padding(0, 0, 4, 5)
        Me.lbl03.Name = "lbl03"
        Me.lbl03.Size = New System.Drawing.Size(140, 22)
        Me.lbl03.TabIndex = 3
        Me.lbl03.Tag = ""
        Me.lbl03.Text = "投手の部"
        Me.lbl03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lbl03.UseMnemonic = False
        '
        'spd02
        '
        Me.spd02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd02.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.TopCell
        Me.spd02.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.BottomCell
        FxSsColumnElement14.Lock = True
        FxSsColumnElement14.Width = 30
        FxSsColumnElement15.Width = 172
        FxSsColumnElement16.Width = 50
        FxSsColumnElement17.Width = 338
        FxSsColumnElement18.Width = 205
        FxSsColumnElement19.Width = 45
        FxSsColumnElement20.Width = 60
        FxSsColumnElement21.Width = 0
        FxSsColumnElement22.Width = 0
        Me.spd02.Columns.Add(FxSsColumnElement14)
        Me.spd02.Columns.Add(FxSsColumnElement15)
        Me.spd02.Columns.Add(FxSsColumnElement16)
        Me.spd02.Columns.Add(FxSsColumnElement17)
        Me.spd02.Columns.Add(FxSsColumnElement18)
        Me.spd02.Columns.Add(FxSsColumnElement19)
        Me.spd02.Columns.Add(FxSsColumnElement20)
        Me.spd02.Columns.Add(FxSsColumnElement21)
        Me.spd02.Columns.Add(FxSsColumnElement22)
        Me.spd02.ContextMenuStrip = Me.ContextMenuStrip2
        Me.spd02.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd02.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd02.HorizontalScroll.AutoRedraw = True
        Me.spd02.HorizontalScroll.Enabled = False
        Me.spd02.HorizontalScroll.LargeChange = 871
        Me.spd02.HorizontalScroll.Location = New System.Drawing.Point(0, 151)
        Me.spd02.HorizontalScroll.Maximum = 880
        Me.spd02.HorizontalScroll.Name = "hScrollBar"
        Me.spd02.HorizontalScroll.Size = New System.Drawing.Size(944, 17)
        Me.spd02.HorizontalScroll.TabIndex = 16
        Me.spd02.HorizontalScroll.Visible = True
        Me.spd02.Location = New System.Drawing.Point(10, 226)
        Me.spd02.Margin = New System.Windows.Forms.Padding(4)
        Me.spd02.Name = "spd02"
        Me.spd02.NumberingMapItem = "NO"
        Me.spd02.RecordCount = 1
        FxSsRowElement3.Height = 23
        FxSsRowElement3.Lock = True
        FxSsRowElement4.Lock = True
        Me.spd02.Rows.Add(FxSsRowElement3)
        Me.spd02.Rows.Add(FxSsRowElement4)
        Me.spd02.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleCell
        FxSsCell27.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell27.Column = 0
        FxSsCell27.ForeColor = System.Drawing.Color.White
        FxSsCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell27.Row = 0
        FxSsCell27.Text = "No."
        FxSsCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell28.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell28.Column = 1
        FxSsCell28.ForeColor = System.Drawing.Color.White
        FxSsCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell28.Row = 0
        FxSsCell28.Text = "項目"
        FxSsCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell29.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell29.Column = 2
        FxSsCell29.ForeColor = System.Drawing.Color.White
        FxSsCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell29.Row = 0
        FxSsCell29.Text = "記録"
        FxSsCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell30.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell30.Column = 3
        FxSsCell30.ForeColor = System.Drawing.Color.White
        FxSsCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell30.Row = 0
        FxSsCell30.Text = "投手名（チーム名）"
        FxSsCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell31.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell31.Column = 4
        FxSsCell31.ForeColor = System.Drawing.Color.White
        FxSsCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell31.Row = 0
        FxSsCell31.Text = "相手チーム名"
        FxSsCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell32.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell32.Column = 5
        FxSsCell32.ForeColor = System.Drawing.Color.White
        FxSsCell32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell32.Row = 0
        FxSsCell32.Text = "年度"
        FxSsCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell33.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell33.Column = 6
        FxSsCell33.ForeColor = System.Drawing.Color.White
        FxSsCell33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell33.Row = 0
        FxSsCell33.Text = "試合番号"
        FxSsCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell34.Column = 7
        FxSsCell34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell34.Row = 0
        FxSsCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell35.Column = 8
        FxSsCell35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell35.Row = 0
        FxSsCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell36.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell36.Column = 0
        FxSsCell36.ForeColor = System.Drawing.Color.White
        FxSsCell36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell36.MappingName = "NO"
        FxSsCell36.Row = 1
        FxSsCell36.TabStop = False
        FxSsCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell37.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        FxSsCell37.Column = 1
        FxSsCell37.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell37.MappingName = "項目"
        FxSsCell37.Row = 1
        FxSsCell37.TabStop = False
        FxSsCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell37.WordWrap = False
        FxSsCell38.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell38.Column = 2
        FxSsCell38.Edit = True
        FxSsCell38.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell38.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell38.MappingName = "記録"
        FxSsCell38.Row = 1
        FxSsCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell38.WordWrap = False
        FxSsCell39.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell39.Column = 3
        FxSsCell39.Edit = True
        FxSsCell39.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell39.MappingName = "チーム名１"
        FxSsCell39.Row = 1
        FxSsCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell39.WordWrap = False
        FxSsCell40.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell40.Column = 4
        FxSsCell40.Edit = True
        FxSsCell40.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell40.MappingName = "チーム名２"
        FxSsCell40.Row = 1
        FxSsCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell40.WordWrap = False
        FxSsCell41.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell41.Column = 5
        FxSsCell41.Edit = True
        FxSsCell41.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell41.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell41.MappingName = "年度"
        FxSsCell41.Row = 1
        FxSsCell41.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell41.WordWrap = False
        FxSsCell42.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell42.Column = 6
        FxSsCell42.Edit = True
        FxSsCell42.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell42.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell42.MappingName = "試合番号"
        FxSsCell42.Row = 1
        FxSsCell42.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell42.WordWrap = False
        FxSsCell43.Column = 7
        FxSsCell43.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell43.MappingName = "項目ID"
        FxSsCell43.Row = 1
        FxSsCell43.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell44.Column = 8
        FxSsCell44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell44.MappingName = "区分"
        FxSsCell44.Row = 1
        FxSsCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd02.SettingCells.Add(FxSsCell27)
        Me.spd02.SettingCells.Add(FxSsCell28)
        Me.spd02.SettingCells.Add(FxSsCell29)
        Me.spd02.SettingCells.Add(FxSsCell30)
        Me.spd02.SettingCells.Add(FxSsCell31)
        Me.spd02.SettingCells.Add(FxSsCell32)
        Me.spd02.SettingCells.Add(FxSsCell33)
        Me.spd02.SettingCells.Add(FxSsCell34)
        Me.spd02.SettingCells.Add(FxSsCell35)
        Me.spd02.SettingCells.Add(FxSsCell36)
        Me.spd02.SettingCells.Add(FxSsCell37)
        Me.spd02.SettingCells.Add(FxSsCell38)
        Me.spd02.SettingCells.Add(FxSsCell39)
        Me.spd02.SettingCells.Add(FxSsCell40)
        Me.spd02.SettingCells.Add(FxSsCell41)
        Me.spd02.SettingCells.Add(FxSsCell42)
        Me.spd02.SettingCells.Add(FxSsCell43)
        Me.spd02.SettingCells.Add(FxSsCell44)
        Me.spd02.Size = New System.Drawing.Size(965, 172)
        Me.spd02.TabIndex = 4
        Me.spd02.TitleColumnCount = 1
        Me.spd02.TitleRowCount = 1
        Me.spd02.TitleRowSelectKeepOut = True
        Me.spd02.VerticalScroll.AutoRedraw = True
        Me.spd02.VerticalScroll.Enabled = False
        Me.spd02.VerticalScroll.Location = New System.Drawing.Point(944, 0)
        Me.spd02.VerticalScroll.Name = "vScrollBar"
        Me.spd02.VerticalScroll.Size = New System.Drawing.Size(17, 151)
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
        'spd03
        '
        Me.spd03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd03.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.TopCell
        Me.spd03.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.BottomCell
        FxSsColumnElement23.Lock = True
        FxSsColumnElement23.Width = 30
        FxSsColumnElement24.Width = 172
        FxSsColumnElement25.Width = 50
        FxSsColumnElement26.Width = 338
        FxSsColumnElement27.Width = 205
        FxSsColumnElement28.Width = 45
        FxSsColumnElement29.Width = 60
        FxSsColumnElement31.Width = 0
        FxSsColumnElement32.Width = 0
        Me.spd03.Columns.Add(FxSsColumnElement23)
        Me.spd03.Columns.Add(FxSsColumnElement24)
        Me.spd03.Columns.Add(FxSsColumnElement25)
        Me.spd03.Columns.Add(FxSsColumnElement26)
        Me.spd03.Columns.Add(FxSsColumnElement27)
        Me.spd03.Columns.Add(FxSsColumnElement28)
        Me.spd03.Columns.Add(FxSsColumnElement29)
        Me.spd03.Columns.Add(FxSsColumnElement30)
        Me.spd03.Columns.Add(FxSsColumnElement31)
        Me.spd03.Columns.Add(FxSsColumnElement32)
        Me.spd03.ContextMenuStrip = Me.ContextMenuStrip3
        Me.spd03.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd03.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd03.HorizontalScroll.AutoRedraw = True
        Me.spd03.HorizontalScroll.Enabled = True
        Me.spd03.HorizontalScroll.LargeChange = 914
        Me.spd03.HorizontalScroll.Location = New System.Drawing.Point(0, 151)
        Me.spd03.HorizontalScroll.Maximum = 970
        Me.spd03.HorizontalScroll.Name = "hScrollBar"
        Me.spd03.HorizontalScroll.Size = New System.Drawing.Size(944, 17)
        Me.spd03.HorizontalScroll.TabIndex = 16
        Me.spd03.HorizontalScroll.Visible = True
        Me.spd03.Location = New System.Drawing.Point(10, 425)
        Me.spd03.Margin = New System.Windows.Forms.Padding(4)
        Me.spd03.Name = "spd03"
        Me.spd03.NumberingMapItem = "NO"
        Me.spd03.RecordCount = 1
        FxSsRowElement5.Height = 23
        FxSsRowElement5.Lock = True
        FxSsRowElement6.Lock = True
        Me.spd03.Rows.Add(FxSsRowElement5)
        Me.spd03.Rows.Add(FxSsRowElement6)
        Me.spd03.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.SingleCell
        FxSsCell45.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell45.Column = 0
        FxSsCell45.ForeColor = System.Drawing.Color.White
        FxSsCell45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell45.Row = 0
        FxSsCell45.Text = "No."
        FxSsCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell46.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell46.Column = 1
        FxSsCell46.ForeColor = System.Drawing.Color.White
        FxSsCell46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell46.Row = 0
        FxSsCell46.Text = "項目"
        FxSsCell46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell47.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell47.Column = 2
        FxSsCell47.ForeColor = System.Drawing.Color.White
        FxSsCell47.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell47.Row = 0
        FxSsCell47.Text = "記録"
        FxSsCell47.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell48.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell48.Column = 3
        FxSsCell48.ForeColor = System.Drawing.Color.White
        FxSsCell48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell48.Row = 0
        FxSsCell48.Text = "該当チーム名/該当選手名（チーム名）"
        FxSsCell48.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell49.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell49.Column = 4
        FxSsCell49.ForeColor = System.Drawing.Color.White
        FxSsCell49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell49.Row = 0
        FxSsCell49.Text = "相手チーム名"
        FxSsCell49.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell50.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell50.Column = 5
        FxSsCell50.ForeColor = System.Drawing.Color.White
        FxSsCell50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell50.Row = 0
        FxSsCell50.Text = "年度"
        FxSsCell50.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell51.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell51.Column = 6
        FxSsCell51.ForeColor = System.Drawing.Color.White
        FxSsCell51.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell51.Row = 0
        FxSsCell51.Text = "試合番号"
        FxSsCell51.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell52.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell52.Column = 7
        FxSsCell52.ForeColor = System.Drawing.Color.White
        FxSsCell52.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell52.Row = 0
        FxSsCell52.Text = "ｲﾆﾝｸﾞ"
        FxSsCell52.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell53.Column = 8
        FxSsCell53.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell53.Row = 0
        FxSsCell53.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell54.Column = 9
        FxSsCell54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell54.Row = 0
        FxSsCell54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell55.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSsCell55.Column = 0
        FxSsCell55.ForeColor = System.Drawing.Color.White
        FxSsCell55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell55.MappingName = "NO"
        FxSsCell55.Row = 1
        FxSsCell55.TabStop = False
        FxSsCell55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell56.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        FxSsCell56.Column = 1
        FxSsCell56.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell56.MappingName = "項目"
        FxSsCell56.Row = 1
        FxSsCell56.TabStop = False
        FxSsCell56.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell57.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell57.Column = 2
        FxSsCell57.Edit = True
        FxSsCell57.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.InputMode_AlphaNumeric
        FxSsCell57.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell57.MappingName = "記録"
        FxSsCell57.Row = 1
        FxSsCell57.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell57.WordWrap = False
        FxSsCell58.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell58.Column = 3
        FxSsCell58.Edit = True
        FxSsCell58.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell58.MappingName = "チーム名１"
        FxSsCell58.Row = 1
        FxSsCell58.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell58.WordWrap = False
        FxSsCell59.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell59.Column = 4
        FxSsCell59.Edit = True
        FxSsCell59.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell59.MappingName = "チーム名２"
        FxSsCell59.Row = 1
        FxSsCell59.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell59.WordWrap = False
        FxSsCell60.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell60.Column = 5
        FxSsCell60.Edit = True
        FxSsCell60.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell60.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell60.MappingName = "年度"
        FxSsCell60.Row = 1
        FxSsCell60.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell60.WordWrap = False
        FxSsCell61.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell61.Column = 6
        FxSsCell61.Edit = True
        FxSsCell61.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Mode_HanAlpha
        FxSsCell61.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell61.MappingName = "試合番号"
        FxSsCell61.Row = 1
        FxSsCell61.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell61.WordWrap = False
        FxSsCell62.BackColor = System.Drawing.Color.LemonChiffon
        FxSsCell62.Column = 7
        FxSsCell62.Edit = True
        FxSsCell62.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell62.MappingName = "イニング"
        FxSsCell62.Row = 1
        FxSsCell62.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell62.WordWrap = False
        FxSsCell63.Column = 8
        FxSsCell63.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell63.MappingName = "項目ID"
        FxSsCell63.Row = 1
        FxSsCell63.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSsCell64.Column = 9
        FxSsCell64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSsCell64.MappingName = "区分"
        FxSsCell64.Row = 1
        FxSsCell64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd03.SettingCells.Add(FxSsCell45)
        Me.spd03.SettingCells.Add(FxSsCell46)
        Me.spd03.SettingCells.Add(FxSsCell47)
        Me.spd03.SettingCells.Add(FxSsCell48)
        Me.spd03.SettingCells.Add(FxSsCell49)
        Me.spd03.SettingCells.Add(FxSsCell50)
        Me.spd03.SettingCells.Add(FxSsCell51)
        Me.spd03.SettingCells.Add(FxSsCell52)
        Me.spd03.SettingCells.Add(FxSsCell53)
        Me.spd03.SettingCells.Add(FxSsCell54)
        Me.spd03.SettingCells.Add(FxSsCell55)
        Me.spd03.SettingCells.Add(FxSsCell56)
        Me.spd03.SettingCells.Add(FxSsCell57)
        Me.spd03.SettingCells.Add(FxSsCell58)
        Me.spd03.SettingCells.Add(FxSsCell59)
        Me.spd03.SettingCells.Add(FxSsCell60)
        Me.spd03.SettingCells.Add(FxSsCell61)
        Me.spd03.SettingCells.Add(FxSsCell62)
        Me.spd03.SettingCells.Add(FxSsCell63)
        Me.spd03.SettingCells.Add(FxSsCell64)
        Me.spd03.Size = New System.Drawing.Size(965, 172)
        Me.spd03.TabIndex = 7
        Me.spd03.TitleColumnCount = 1
        Me.spd03.TitleRowCount = 1
        Me.spd03.TitleRowSelectKeepOut = True
        Me.spd03.VerticalScroll.AutoRedraw = True
        Me.spd03.VerticalScroll.Enabled = False
        Me.spd03.VerticalScroll.Location = New System.Drawing.Point(944, 0)
        Me.spd03.VerticalScroll.Name = "vScrollBar"
        Me.spd03.VerticalScroll.Size = New System.Drawing.Size(17, 151)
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
        'Body
        '
        FxBodyControl1.Target = Me.pnl02
        Me.Body.Controls.Add(FxBodyControl1)
        Me.Body.DefaultFocus = Me.spd01
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.pnl02)
        Me.pnl01.Controls.Add(Me.pnl03)
        Me.pnl01.Location = New System.Drawing.Point(0, 24)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1016, 680)
        Me.pnl01.TabIndex = 3
        '
        'pnl03
        '
        Me.pnl03.Controls.Add(Me.btnxlsIN)
        Me.pnl03.Controls.Add(Me.btnxls)
        Me.pnl03.Controls.Add(Me.btnPrint)
        Me.pnl03.Controls.Add(Me.pnl04)
        Me.pnl03.Location = New System.Drawing.Point(9, 611)
        Me.pnl03.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl03.Name = "pnl03"
        Me.pnl03.Size = New System.Drawing.Size(994, 56)
        Me.pnl03.TabIndex = 1
        '
        'btnxlsIN
        '
        Me.btnxlsIN.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnxlsIN.Location = New System.Drawing.Point(155, 12)
        Me.btnxlsIN.Name = "btnxlsIN"
        Me.btnxlsIN.Size = New System.Drawing.Size(137, 29)
        Me.btnxlsIN.TabIndex = 6
        Me.btnxlsIN.Text = "新記録Excel読込(F7)"
        Me.btnxlsIN.UseVisualStyleBackColor = True
        '
        'btnxls
        '
        Me.btnxls.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnxls.Location = New System.Drawing.Point(298, 12)
        Me.btnxls.Name = "btnxls"
        Me.btnxls.Size = New System.Drawing.Size(137, 29)
        Me.btnxls.TabIndex = 8
        Me.btnxls.Text = "新記録Excel出力(F8)"
        Me.btnxls.UseVisualStyleBackColor = True
        '
        'btnPrint
        '
        Me.btnPrint.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(12, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(137, 29)
        Me.btnPrint.TabIndex = 4
        Me.btnPrint.Text = "新記録印刷(F3)"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'pnl04
        '
        Me.pnl04.AutoScroll = True
        Me.pnl04.Controls.Add(Me.btnAdd)
        Me.pnl04.Controls.Add(Me.btnClose)
        Me.pnl04.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnl04.Location = New System.Drawing.Point(449, 0)
        Me.pnl04.Margin = New System.Windows.Forms.Padding(4)
        Me.pnl04.Name = "pnl04"
        Me.pnl04.Size = New System.Drawing.Size(545, 56)
        Me.pnl04.TabIndex = 0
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
        'SBR018
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1016, 726)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBR018"
        Me.Text = "Form3"
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.pnl02.ResumeLayout(False)
        Me.pnl02.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip2.ResumeLayout(False)
        Me.ContextMenuStrip3.ResumeLayout(False)
        Me.pnl01.ResumeLayout(False)
        Me.pnl03.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
