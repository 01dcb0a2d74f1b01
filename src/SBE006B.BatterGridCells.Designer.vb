Imports NC.Fx.Windows.Forms
Imports NC.Fx.Windows.Forms.FxDataGrid
Imports NC.Fx.Windows.Forms.FxSpread
Partial Public Class SBE006B
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以降のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim MappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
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
        Dim MappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell58 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell59 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell60 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell61 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell62 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell63 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell65 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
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
        Dim MappingCell87 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell88 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell89 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        Dim MappingCell90 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell
        '
        'MappingCell1
        '
        MappingCell1.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell1.Column = 0
        MappingCell1.ForeColor = System.Drawing.Color.White
        MappingCell1.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell1.Row = 0
        MappingCell1.RowSpan = 1
        MappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell2
        '
        MappingCell2.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell2.Column = 1
        MappingCell2.ForeColor = System.Drawing.Color.White
        MappingCell2.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell2.Row = 0
        MappingCell2.RowSpan = 1
        MappingCell2.Text = "補殺"
        MappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell3
        '
        MappingCell3.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell3.Column = 2
        MappingCell3.ForeColor = System.Drawing.Color.White
        MappingCell3.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell3.Row = 0
        MappingCell3.RowSpan = 1
        MappingCell3.Text = "刺殺"
        MappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell4
        '
        MappingCell4.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell4.Column = 3
        MappingCell4.ForeColor = System.Drawing.Color.White
        MappingCell4.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell4.Row = 0
        MappingCell4.RowSpan = 1
        MappingCell4.Text = "失策"
        MappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell5
        '
        MappingCell5.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell5.Column = 4
        MappingCell5.ForeColor = System.Drawing.Color.White
        MappingCell5.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell5.Row = 0
        MappingCell5.RowSpan = 1
        MappingCell5.Text = "打方 L:左 S:ｽｲｯﾁ"
        MappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell6
        '
        MappingCell6.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell6.Column = 5
        MappingCell6.ColumnSpan = 4
        MappingCell6.ForeColor = System.Drawing.Color.White
        MappingCell6.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell6.Row = 0
        MappingCell6.Text = "守備位置"
        MappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell7
        '
        MappingCell7.Column = 6
        MappingCell7.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell7.Row = 0
        MappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell8
        '
        MappingCell8.Column = 7
        MappingCell8.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell8.Row = 0
        MappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell9
        '
        MappingCell9.Column = 8
        MappingCell9.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell9.Row = 0
        MappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell10
        '
        MappingCell10.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell10.Column = 9
        MappingCell10.ForeColor = System.Drawing.Color.White
        MappingCell10.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell10.Row = 0
        MappingCell10.RowSpan = 1
        MappingCell10.Text = "選手名"
        MappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell11
        '
        MappingCell11.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell11.Column = 10
        MappingCell11.ColumnSpan = 1
        MappingCell11.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.StaticText
        MappingCell11.Edit = True
        MappingCell11.ForeColor = System.Drawing.Color.White
        MappingCell11.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell11.Row = 0
        MappingCell11.RowSpan = 1
        MappingCell11.Text = "背番号"
        MappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell12
        '
        MappingCell12.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell12.Column = 11
        MappingCell12.ForeColor = System.Drawing.Color.White
        MappingCell12.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell12.Row = 0
        MappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell13
        '
        MappingCell13.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell13.Column = 12
        MappingCell13.ForeColor = System.Drawing.Color.White
        MappingCell13.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell13.Row = 0
        MappingCell13.RowSpan = 1
        MappingCell13.Text = "打席数"
        MappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell14
        '
        MappingCell14.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell14.Column = 13
        MappingCell14.ForeColor = System.Drawing.Color.White
        MappingCell14.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell14.Row = 0
        MappingCell14.RowSpan = 1
        MappingCell14.Text = "打数"
        MappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell15
        '
        MappingCell15.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell15.Column = 14
        MappingCell15.ForeColor = System.Drawing.Color.White
        MappingCell15.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell15.Row = 0
        MappingCell15.RowSpan = 1
        MappingCell15.Text = "安打"
        MappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell16
        '
        MappingCell16.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell16.Column = 15
        MappingCell16.ForeColor = System.Drawing.Color.White
        MappingCell16.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell16.Row = 0
        MappingCell16.RowSpan = 1
        MappingCell16.Text = "得点"
        MappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell17
        '
        MappingCell17.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell17.Column = 16
        MappingCell17.ForeColor = System.Drawing.Color.White
        MappingCell17.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell17.Row = 0
        MappingCell17.RowSpan = 1
        MappingCell17.Text = "打点"
        MappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell18
        '
        MappingCell18.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell18.Column = 17
        MappingCell18.ColumnSpan = 1
        MappingCell18.ForeColor = System.Drawing.Color.White
        MappingCell18.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell18.Row = 0
        MappingCell18.Text = "犠牲打"
        MappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell19
        '
        MappingCell19.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell19.Column = 18
        MappingCell19.ForeColor = System.Drawing.Color.White
        MappingCell19.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell19.Row = 0
        MappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell20
        '
        MappingCell20.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell20.Column = 19
        MappingCell20.ForeColor = System.Drawing.Color.White
        MappingCell20.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell20.Row = 0
        MappingCell20.RowSpan = 1
        MappingCell20.Text = "四球"
        MappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell21
        '
        MappingCell21.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell21.Column = 20
        MappingCell21.ForeColor = System.Drawing.Color.White
        MappingCell21.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell21.Row = 0
        MappingCell21.RowSpan = 1
        MappingCell21.Text = "死球"
        MappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell22
        '
        MappingCell22.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell22.Column = 21
        MappingCell22.ForeColor = System.Drawing.Color.White
        MappingCell22.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell22.Row = 0
        MappingCell22.RowSpan = 1
        MappingCell22.Text = "三振"
        MappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell23
        '
        MappingCell23.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell23.Column = 22
        MappingCell23.ForeColor = System.Drawing.Color.White
        MappingCell23.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell23.Row = 0
        MappingCell23.RowSpan = 1
        MappingCell23.Text = "盗塁"
        MappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell24
        '
        MappingCell24.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell24.Column = 23
        MappingCell24.ForeColor = System.Drawing.Color.White
        MappingCell24.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell24.Row = 0
        MappingCell24.RowSpan = 1
        MappingCell24.Text = "残塁"
        MappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell25
        '
        MappingCell25.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell25.Column = 24
        MappingCell25.ForeColor = System.Drawing.Color.White
        MappingCell25.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell25.Row = 0
        MappingCell25.RowSpan = 1
        MappingCell25.Text = "打撃妨害"
        MappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell26
        '
        MappingCell26.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell26.Column = 25
        MappingCell26.ForeColor = System.Drawing.Color.White
        MappingCell26.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell26.Row = 0
        MappingCell26.RowSpan = 1
        MappingCell26.Text = "本塁打"
        MappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell27
        '
        MappingCell27.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell27.Column = 26
        MappingCell27.ForeColor = System.Drawing.Color.White
        MappingCell27.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell27.Row = 0
        MappingCell27.RowSpan = 1
        MappingCell27.Text = "三塁打"
        MappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell28
        '
        MappingCell28.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell28.Column = 27
        MappingCell28.ForeColor = System.Drawing.Color.White
        MappingCell28.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell28.Row = 0
        MappingCell28.RowSpan = 1
        MappingCell28.Text = "二塁打"
        MappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell29
        '
        MappingCell29.Column = 28
        MappingCell29.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell29.Row = 0
        MappingCell29.Text = "通算成績番号"
        MappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell30
        '
        MappingCell30.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell30.Column = 29
        MappingCell30.ForeColor = System.Drawing.Color.White
        MappingCell30.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell30.Row = 0
        MappingCell30.RowSpan = 1
        MappingCell30.Text = "出場試合"
        MappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell31
        '
        MappingCell31.Column = 0
        MappingCell31.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell31.Row = 1
        MappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell32
        '
        MappingCell32.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell32.Column = 1
        MappingCell32.ForeColor = System.Drawing.Color.White
        MappingCell32.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell32.Row = 1
        MappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell33
        '
        MappingCell33.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell33.Column = 2
        MappingCell33.ForeColor = System.Drawing.Color.White
        MappingCell33.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell33.Row = 1
        MappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell34
        '
        MappingCell34.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell34.Column = 3
        MappingCell34.ForeColor = System.Drawing.Color.White
        MappingCell34.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell34.Row = 1
        MappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell35
        '
        MappingCell35.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell35.Column = 4
        MappingCell35.ForeColor = System.Drawing.Color.White
        MappingCell35.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell35.Row = 1
        MappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell36
        '
        MappingCell36.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell36.Column = 5
        MappingCell36.ForeColor = System.Drawing.Color.White
        MappingCell36.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell36.Row = 1
        MappingCell36.Text = "１"
        MappingCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell37
        '
        MappingCell37.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell37.Column = 6
        MappingCell37.ForeColor = System.Drawing.Color.White
        MappingCell37.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell37.Row = 1
        MappingCell37.Text = "２"
        MappingCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell38
        '
        MappingCell38.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell38.Column = 7
        MappingCell38.ForeColor = System.Drawing.Color.White
        MappingCell38.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell38.Row = 1
        MappingCell38.Text = "３"
        MappingCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell39
        '
        MappingCell39.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell39.Column = 8
        MappingCell39.ForeColor = System.Drawing.Color.White
        MappingCell39.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell39.Row = 1
        MappingCell39.Text = "END"
        MappingCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell40
        '
        MappingCell40.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell40.Column = 9
        MappingCell40.ForeColor = System.Drawing.Color.White
        MappingCell40.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell40.Row = 1
        MappingCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell41
        '
        MappingCell41.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell41.Column = 10
        MappingCell41.ForeColor = System.Drawing.Color.White
        MappingCell41.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell41.Row = 1
        MappingCell41.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell42
        '
        MappingCell42.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell42.Column = 11
        MappingCell42.ForeColor = System.Drawing.Color.White
        MappingCell42.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell42.Row = 1
        MappingCell42.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell43
        '
        MappingCell43.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell43.Column = 12
        MappingCell43.ForeColor = System.Drawing.Color.White
        MappingCell43.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell43.Row = 1
        MappingCell43.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell44
        '
        MappingCell44.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell44.Column = 13
        MappingCell44.ForeColor = System.Drawing.Color.White
        MappingCell44.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell44.Row = 1
        MappingCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell45
        '
        MappingCell45.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell45.Column = 14
        MappingCell45.ForeColor = System.Drawing.Color.White
        MappingCell45.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell45.Row = 1
        MappingCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell46
        '
        MappingCell46.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell46.Column = 15
        MappingCell46.ForeColor = System.Drawing.Color.White
        MappingCell46.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell46.Row = 1
        MappingCell46.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell47
        '
        MappingCell47.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell47.Column = 16
        MappingCell47.ForeColor = System.Drawing.Color.White
        MappingCell47.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell47.Row = 1
        MappingCell47.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell48
        '
        MappingCell48.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell48.Column = 17
        MappingCell48.ForeColor = System.Drawing.Color.White
        MappingCell48.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell48.Row = 1
        MappingCell48.Text = "バント"
        MappingCell48.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell49
        '
        MappingCell49.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell49.Column = 18
        MappingCell49.ForeColor = System.Drawing.Color.White
        MappingCell49.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell49.Row = 1
        MappingCell49.Text = "フライ"
        MappingCell49.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell50
        '
        MappingCell50.Column = 19
        MappingCell50.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell50.Row = 1
        MappingCell50.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell51
        '
        MappingCell51.Column = 20
        MappingCell51.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell51.Row = 1
        MappingCell51.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell52
        '
        MappingCell52.Column = 21
        MappingCell52.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell52.Row = 1
        MappingCell52.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell53
        '
        MappingCell53.Column = 22
        MappingCell53.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell53.Row = 1
        MappingCell53.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell54
        '
        MappingCell54.Column = 23
        MappingCell54.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell54.Row = 1
        MappingCell54.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell55
        '
        MappingCell55.Column = 24
        MappingCell55.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell55.Row = 1
        MappingCell55.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell56
        '
        MappingCell56.Column = 25
        MappingCell56.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell56.Row = 1
        MappingCell56.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell57
        '
        MappingCell57.Column = 26
        MappingCell57.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell57.Row = 1
        MappingCell57.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell58
        '
        MappingCell58.Column = 27
        MappingCell58.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell58.Row = 1
        MappingCell58.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell59
        '
        MappingCell59.Column = 28
        MappingCell59.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell59.Row = 1
        MappingCell59.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell60
        '
        MappingCell60.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell60.Column = 29
        MappingCell60.ForeColor = System.Drawing.Color.White
        MappingCell60.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell60.Row = 1
        MappingCell60.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell61
        '
        MappingCell61.BackColor = System.Drawing.Color.FromArgb(78, 125, 214)
        MappingCell61.Column = 0
        MappingCell61.ForeColor = System.Drawing.Color.White
        MappingCell61.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell61.MappingName = "NO"
        MappingCell61.Row = 2
        MappingCell61.TabStop = False
        MappingCell61.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell62
        '
        MappingCell62.Column = 1
        MappingCell62.Edit = True
        MappingCell62.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell62.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell62.MappingName = "COL1"
        MappingCell62.MaxLength = 2
        MappingCell62.Row = 2
        MappingCell62.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell63
        '
        MappingCell63.Column = 2
        MappingCell63.Edit = True
        MappingCell63.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell63.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell63.MappingName = "COL2"
        MappingCell63.MaxLength = 2
        MappingCell63.Row = 2
        MappingCell63.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell64
        '
        MappingCell64.Column = 3
        MappingCell64.Edit = True
        MappingCell64.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell64.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell64.MappingName = "COL3"
        MappingCell64.MaxLength = 2
        MappingCell64.Row = 2
        MappingCell64.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell65
        '
        MappingCell65.Column = 4
        MappingCell65.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Edit
        MappingCell65.Edit = True
        MappingCell65.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Alphabet
        MappingCell65.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell65.MappingName = "COL4"
        MappingCell65.Row = 2
        MappingCell65.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell66
        '
        MappingCell66.Column = 5
        MappingCell66.Edit = True
        MappingCell66.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Digit
        MappingCell66.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell66.MappingName = "COL5"
        MappingCell66.MaxLength = 2
        MappingCell66.Row = 2
        MappingCell66.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell67
        '
        MappingCell67.Column = 6
        MappingCell67.Edit = True
        MappingCell67.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Digit
        MappingCell67.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell67.MappingName = "COL6"
        MappingCell67.MaxLength = 2
        MappingCell67.Row = 2
        MappingCell67.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell68
        '
        MappingCell68.Column = 7
        MappingCell68.Edit = True
        MappingCell68.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Digit
        MappingCell68.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell68.MappingName = "COL7"
        MappingCell68.MaxLength = 2
        MappingCell68.Row = 2
        MappingCell68.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell69
        '
        MappingCell69.Column = 8
        MappingCell69.Edit = True
        MappingCell69.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Digit
        MappingCell69.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell69.MappingName = "COL8"
        MappingCell69.MaxLength = 2
        MappingCell69.Row = 2
        MappingCell69.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell70
        '
        MappingCell70.Column = 9
        MappingCell70.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell70.MappingName = "COL9"
        MappingCell70.Row = 2
        MappingCell70.TabStop = False
        MappingCell70.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell71
        '
        MappingCell71.Column = 10
        MappingCell71.Edit = True
        MappingCell71.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Digit
        MappingCell71.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell71.MappingName = "COL10"
        MappingCell71.MaxLength = 3
        MappingCell71.Row = 2
        MappingCell71.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell72
        '
        MappingCell72.Column = 11
        MappingCell72.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        MappingCell72.Edit = True
        MappingCell72.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell72.Row = 2
        MappingCell72.TabStop = False
        MappingCell72.Text = "検索"
        MappingCell72.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell73
        '
        MappingCell73.BackColor = System.Drawing.Color.Lime
        MappingCell73.Column = 12
        MappingCell73.Edit = True
        MappingCell73.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell73.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell73.MappingName = "COL11"
        MappingCell73.MaxLength = 2
        MappingCell73.Row = 2
        MappingCell73.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell74
        '
        MappingCell74.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        MappingCell74.Column = 13
        MappingCell74.Edit = True
        MappingCell74.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell74.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell74.MappingName = "COL12"
        MappingCell74.MaxLength = 2
        MappingCell74.Row = 2
        MappingCell74.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell75
        '
        MappingCell75.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        MappingCell75.Column = 14
        MappingCell75.Edit = True
        MappingCell75.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell75.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell75.MappingName = "COL13"
        MappingCell75.MaxLength = 2
        MappingCell75.Row = 2
        MappingCell75.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell76
        '
        MappingCell76.Column = 15
        MappingCell76.Edit = True
        MappingCell76.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell76.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell76.MappingName = "COL14"
        MappingCell76.MaxLength = 2
        MappingCell76.Row = 2
        MappingCell76.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell77
        '
        MappingCell77.Column = 16
        MappingCell77.Edit = True
        MappingCell77.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell77.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell77.MappingName = "COL15"
        MappingCell77.MaxLength = 2
        MappingCell77.Row = 2
        MappingCell77.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell78
        '
        MappingCell78.Column = 17
        MappingCell78.Edit = True
        MappingCell78.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell78.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell78.MappingName = "COL16"
        MappingCell78.MaxLength = 2
        MappingCell78.Row = 2
        MappingCell78.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell79
        '
        MappingCell79.Column = 18
        MappingCell79.Edit = True
        MappingCell79.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell79.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell79.MappingName = "COL17"
        MappingCell79.MaxLength = 2
        MappingCell79.Row = 2
        MappingCell79.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell80
        '
        MappingCell80.Column = 19
        MappingCell80.Edit = True
        MappingCell80.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell80.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell80.MappingName = "COL18"
        MappingCell80.MaxLength = 2
        MappingCell80.Row = 2
        MappingCell80.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell81
        '
        MappingCell81.Column = 20
        MappingCell81.Edit = True
        MappingCell81.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell81.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell81.MappingName = "COL19"
        MappingCell81.MaxLength = 2
        MappingCell81.Row = 2
        MappingCell81.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell82
        '
        MappingCell82.Column = 21
        MappingCell82.Edit = True
        MappingCell82.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell82.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell82.MappingName = "COL20"
        MappingCell82.MaxLength = 2
        MappingCell82.Row = 2
        MappingCell82.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell83
        '
        MappingCell83.Column = 22
        MappingCell83.Edit = True
        MappingCell83.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell83.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell83.MappingName = "COL23"
        MappingCell83.MaxLength = 2
        MappingCell83.Row = 2
        MappingCell83.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell84
        '
        MappingCell84.Column = 23
        MappingCell84.Edit = True
        MappingCell84.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell84.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell84.MappingName = "COL24"
        MappingCell84.MaxLength = 2
        MappingCell84.Row = 2
        MappingCell84.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell85
        '
        MappingCell85.Column = 24
        MappingCell85.Edit = True
        MappingCell85.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell85.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell85.MappingName = "COL22"
        MappingCell85.MaxLength = 2
        MappingCell85.Row = 2
        MappingCell85.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell86
        '
        MappingCell86.Column = 25
        MappingCell86.Edit = True
        MappingCell86.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell86.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell86.MappingName = "COL21"
        MappingCell86.MaxLength = 2
        MappingCell86.Row = 2
        MappingCell86.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell87
        '
        MappingCell87.Column = 26
        MappingCell87.Edit = True
        MappingCell87.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell87.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell87.MappingName = "COL25"
        MappingCell87.MaxLength = 2
        MappingCell87.Row = 2
        MappingCell87.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell88
        '
        MappingCell88.Column = 27
        MappingCell88.Edit = True
        MappingCell88.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell88.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell88.MappingName = "COL26"
        MappingCell88.MaxLength = 2
        MappingCell88.Row = 2
        MappingCell88.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell89
        '
        MappingCell89.Column = 28
        MappingCell89.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell89.MappingName = "COL28"
        MappingCell89.Row = 2
        MappingCell89.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        '
        'MappingCell90
        '
        MappingCell90.Column = 29
        MappingCell90.Edit = True
        MappingCell90.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        MappingCell90.LinkColor = System.Drawing.Color.FromArgb(0, 0, 255)
        MappingCell90.MappingName = "COL29"
        MappingCell90.MaxLength = 1
        MappingCell90.NullValue = "0"
        MappingCell90.Row = 2
        MappingCell90.Text = "0"
        MappingCell90.VisitedLinkColor = System.Drawing.Color.FromArgb(128, 0, 128)
        Me.spd03.SettingCells.Add(MappingCell1)
        Me.spd03.SettingCells.Add(MappingCell2)
        Me.spd03.SettingCells.Add(MappingCell3)
        Me.spd03.SettingCells.Add(MappingCell4)
        Me.spd03.SettingCells.Add(MappingCell5)
        Me.spd03.SettingCells.Add(MappingCell6)
        Me.spd03.SettingCells.Add(MappingCell7)
        Me.spd03.SettingCells.Add(MappingCell8)
        Me.spd03.SettingCells.Add(MappingCell9)
        Me.spd03.SettingCells.Add(MappingCell10)
        Me.spd03.SettingCells.Add(MappingCell11)
        Me.spd03.SettingCells.Add(MappingCell12)
        Me.spd03.SettingCells.Add(MappingCell13)
        Me.spd03.SettingCells.Add(MappingCell14)
        Me.spd03.SettingCells.Add(MappingCell15)
        Me.spd03.SettingCells.Add(MappingCell16)
        Me.spd03.SettingCells.Add(MappingCell17)
        Me.spd03.SettingCells.Add(MappingCell18)
        Me.spd03.SettingCells.Add(MappingCell19)
        Me.spd03.SettingCells.Add(MappingCell20)
        Me.spd03.SettingCells.Add(MappingCell21)
        Me.spd03.SettingCells.Add(MappingCell22)
        Me.spd03.SettingCells.Add(MappingCell23)
        Me.spd03.SettingCells.Add(MappingCell24)
        Me.spd03.SettingCells.Add(MappingCell25)
        Me.spd03.SettingCells.Add(MappingCell26)
        Me.spd03.SettingCells.Add(MappingCell27)
        Me.spd03.SettingCells.Add(MappingCell28)
        Me.spd03.SettingCells.Add(MappingCell29)
        Me.spd03.SettingCells.Add(MappingCell30)
        Me.spd03.SettingCells.Add(MappingCell31)
        Me.spd03.SettingCells.Add(MappingCell32)
        Me.spd03.SettingCells.Add(MappingCell33)
        Me.spd03.SettingCells.Add(MappingCell34)
        Me.spd03.SettingCells.Add(MappingCell35)
        Me.spd03.SettingCells.Add(MappingCell36)
        Me.spd03.SettingCells.Add(MappingCell37)
        Me.spd03.SettingCells.Add(MappingCell38)
        Me.spd03.SettingCells.Add(MappingCell39)
        Me.spd03.SettingCells.Add(MappingCell40)
        Me.spd03.SettingCells.Add(MappingCell41)
        Me.spd03.SettingCells.Add(MappingCell42)
        Me.spd03.SettingCells.Add(MappingCell43)
        Me.spd03.SettingCells.Add(MappingCell44)
        Me.spd03.SettingCells.Add(MappingCell45)
        Me.spd03.SettingCells.Add(MappingCell46)
        Me.spd03.SettingCells.Add(MappingCell47)
        Me.spd03.SettingCells.Add(MappingCell48)
        Me.spd03.SettingCells.Add(MappingCell49)
        Me.spd03.SettingCells.Add(MappingCell50)
        Me.spd03.SettingCells.Add(MappingCell51)
        Me.spd03.SettingCells.Add(MappingCell52)
        Me.spd03.SettingCells.Add(MappingCell53)
        Me.spd03.SettingCells.Add(MappingCell54)
        Me.spd03.SettingCells.Add(MappingCell55)
        Me.spd03.SettingCells.Add(MappingCell56)
        Me.spd03.SettingCells.Add(MappingCell57)
        Me.spd03.SettingCells.Add(MappingCell58)
        Me.spd03.SettingCells.Add(MappingCell59)
        Me.spd03.SettingCells.Add(MappingCell60)
        Me.spd03.SettingCells.Add(MappingCell61)
        Me.spd03.SettingCells.Add(MappingCell62)
        Me.spd03.SettingCells.Add(MappingCell63)
        Me.spd03.SettingCells.Add(MappingCell64)
        Me.spd03.SettingCells.Add(MappingCell65)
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
        Me.spd03.SettingCells.Add(MappingCell87)
        Me.spd03.SettingCells.Add(MappingCell88)
        Me.spd03.SettingCells.Add(MappingCell89)
        Me.spd03.SettingCells.Add(MappingCell90)
    End Sub

End Class
