Partial Class SBE0201
    Inherits NCCommonLib.AbsInputForm

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim FxSpreadColumnElement1 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement2 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement3 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement4 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement5 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement6 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement7 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement8 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement9 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement10 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement11 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement12 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement13 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement14 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement15 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement16 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement17 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement18 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadRowElement1 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadRowElement2 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadRowElement3 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadMappingCell1 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell2 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell3 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell4 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell5 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell6 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell7 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell8 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell9 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell10 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell11 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell12 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell13 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell14 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell15 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell16 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell17 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell18 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell19 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell20 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell21 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell22 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell23 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell24 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell25 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell26 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell27 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell28 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell29 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell30 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell31 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell32 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell33 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell34 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell35 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell36 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell37 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell38 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell39 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell40 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell41 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell42 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell43 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell44 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell45 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell46 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell47 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell48 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell49 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell50 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell51 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell52 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell53 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell54 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadColumnElement19 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement20 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement21 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement22 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement23 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement24 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement25 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement26 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement27 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement28 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement29 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement30 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement31 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement32 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement33 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement34 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement35 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement36 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement37 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement38 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement39 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadRowElement4 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadRowElement5 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadMappingCell55 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell56 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell57 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell58 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell59 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell60 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell61 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell62 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell63 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell64 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell65 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell66 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell67 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell68 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell69 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell70 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell71 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell72 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell73 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell74 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell75 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell76 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell77 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell78 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell79 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell80 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell81 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell82 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell83 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell84 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell85 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadColumnElement40 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement41 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement42 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement43 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement44 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement45 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement46 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement47 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement48 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement49 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement50 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement51 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement52 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement53 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement54 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement55 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement56 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement57 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement58 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement59 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement60 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement61 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement62 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement63 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement64 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadColumnElement65 As NC.Fx.Windows.Forms.FxSpread.ColumnElement = New NC.Fx.Windows.Forms.FxSpread.ColumnElement()
        Dim FxSpreadRowElement6 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadRowElement7 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadRowElement8 As NC.Fx.Windows.Forms.FxSpread.RowElement = New NC.Fx.Windows.Forms.FxSpread.RowElement()
        Dim FxSpreadMappingCell86 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell87 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell88 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell89 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell90 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell91 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell92 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell93 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell94 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell95 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell96 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell97 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell98 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell99 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell100 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell101 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell102 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell103 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell104 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell105 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell106 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell107 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell108 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell109 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell110 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell111 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell112 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell113 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell114 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell115 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell116 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell117 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell118 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell119 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell120 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell121 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell122 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell123 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell124 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell125 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell126 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell127 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell128 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell129 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell130 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell131 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell132 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell133 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell134 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell135 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell136 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell137 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell138 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell139 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell140 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell141 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell142 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell143 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell144 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell145 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell146 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell147 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell148 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell149 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell150 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell151 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell152 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell153 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell154 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell155 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell156 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell157 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell158 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell159 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell160 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell161 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell162 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxSpreadMappingCell163 As NC.Fx.Windows.Forms.FxSpread.MappingCell = New NC.Fx.Windows.Forms.FxSpread.MappingCell()
        Dim FxBodyControl1 As NC.Fx.Windows.Forms.FxBodyControl = New NC.Fx.Windows.Forms.FxBodyControl()
        Me.pnl01 = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxPanel2 = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxPanel3 = New NC.Fx.Windows.Forms.FxPanel()
        Me.FxButton4 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxButton5 = New NC.Fx.Windows.Forms.FxButton()
        Me.FxButton6 = New NC.Fx.Windows.Forms.FxButton()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.FxSpread1 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.spd01 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.spd04 = New NC.Fx.Windows.Forms.FxSpread.FxSpread()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Body = New NC.Fx.Windows.Forms.FxBody(Me.components)
        Me.pnl04 = New NC.Fx.Windows.Forms.FxPanel()
        Me.btnAdd = New NC.Fx.Windows.Forms.FxButton()
        Me.btnModify = New NC.Fx.Windows.Forms.FxButton()
        Me.btnClose = New NC.Fx.Windows.Forms.FxButton()
        Me.pnl01.SuspendLayout()
        Me.FxPanel2.SuspendLayout()
        Me.FxPanel3.SuspendLayout()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.pnl04.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl01
        '
        Me.pnl01.AutoScroll = True
        Me.pnl01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnl01.Controls.Add(Me.FxPanel2)
        Me.pnl01.Controls.Add(Me.SplitContainer1)
        Me.pnl01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl01.Location = New System.Drawing.Point(0, 26)
        Me.pnl01.Name = "pnl01"
        Me.pnl01.Padding = New System.Windows.Forms.Padding(9)
        Me.pnl01.Size = New System.Drawing.Size(1195, 690)
        Me.pnl01.TabIndex = 0
        '
        'FxPanel2
        '
        Me.FxPanel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FxPanel2.Controls.Add(Me.FxPanel3)
        Me.FxPanel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.FxPanel2.Location = New System.Drawing.Point(9, 622)
        Me.FxPanel2.Name = "FxPanel2"
        Me.FxPanel2.Size = New System.Drawing.Size(1173, 55)
        Me.FxPanel2.TabIndex = 57
        '
        'FxPanel3
        '
        Me.FxPanel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.FxPanel3.Controls.Add(Me.FxButton4)
        Me.FxPanel3.Controls.Add(Me.FxButton5)
        Me.FxPanel3.Controls.Add(Me.FxButton6)
        Me.FxPanel3.Dock = System.Windows.Forms.DockStyle.Right
        Me.FxPanel3.Location = New System.Drawing.Point(927, 0)
        Me.FxPanel3.Name = "FxPanel3"
        Me.FxPanel3.Size = New System.Drawing.Size(246, 55)
        Me.FxPanel3.TabIndex = 0
        '
        'FxButton4
        '
        Me.FxButton4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxButton4.Location = New System.Drawing.Point(6, 10)
        Me.FxButton4.Name = "FxButton4"
        Me.FxButton4.Size = New System.Drawing.Size(75, 23)
        Me.FxButton4.TabIndex = 0
        Me.FxButton4.Text = "登録(F9)"
        Me.FxButton4.UseVisualStyleBackColor = True
        '
        'FxButton5
        '
        Me.FxButton5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxButton5.Location = New System.Drawing.Point(87, 10)
        Me.FxButton5.Name = "FxButton5"
        Me.FxButton5.Size = New System.Drawing.Size(75, 23)
        Me.FxButton5.TabIndex = 1
        Me.FxButton5.Text = "修正(F10)"
        Me.FxButton5.UseVisualStyleBackColor = True
        '
        'FxButton6
        '
        Me.FxButton6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxButton6.Location = New System.Drawing.Point(168, 10)
        Me.FxButton6.Name = "FxButton6"
        Me.FxButton6.Size = New System.Drawing.Size(75, 23)
        Me.FxButton6.TabIndex = 2
        Me.FxButton6.Text = "終了(F12)"
        Me.FxButton6.UseVisualStyleBackColor = True
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(9, 9)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.FxSpread1)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.TabControl1)
        Me.SplitContainer1.Size = New System.Drawing.Size(1173, 668)
        Me.SplitContainer1.SplitterDistance = 82
        Me.SplitContainer1.TabIndex = 0
        '
        'FxSpread1
        '
        Me.FxSpread1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FxSpread1.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.FxSpread1.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        FxSpreadColumnElement1.Lock = True
        FxSpreadColumnElement1.Width = 50
        FxSpreadColumnElement2.Lock = True
        FxSpreadColumnElement2.Width = 250
        FxSpreadColumnElement3.Lock = True
        FxSpreadColumnElement3.Width = 40
        FxSpreadColumnElement4.Lock = True
        FxSpreadColumnElement4.Width = 40
        FxSpreadColumnElement5.Lock = True
        FxSpreadColumnElement5.Width = 40
        FxSpreadColumnElement6.Lock = True
        FxSpreadColumnElement6.Width = 40
        FxSpreadColumnElement7.Lock = True
        FxSpreadColumnElement7.Width = 40
        FxSpreadColumnElement8.Lock = True
        FxSpreadColumnElement8.Width = 40
        FxSpreadColumnElement9.Lock = True
        FxSpreadColumnElement9.Width = 40
        FxSpreadColumnElement10.Lock = True
        FxSpreadColumnElement10.Width = 40
        FxSpreadColumnElement11.Lock = True
        FxSpreadColumnElement11.Width = 40
        FxSpreadColumnElement12.Lock = True
        FxSpreadColumnElement12.Width = 40
        FxSpreadColumnElement13.Lock = True
        FxSpreadColumnElement13.Width = 40
        FxSpreadColumnElement14.Lock = True
        FxSpreadColumnElement14.Width = 40
        FxSpreadColumnElement15.Lock = True
        FxSpreadColumnElement15.Width = 40
        FxSpreadColumnElement16.Lock = True
        FxSpreadColumnElement16.Width = 40
        FxSpreadColumnElement17.Lock = True
        FxSpreadColumnElement17.Width = 50
        FxSpreadColumnElement18.Lock = True
        FxSpreadColumnElement18.Width = 0
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement1)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement2)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement3)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement4)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement5)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement6)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement7)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement8)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement9)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement10)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement11)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement12)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement13)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement14)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement15)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement16)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement17)
        Me.FxSpread1.Columns.Add(FxSpreadColumnElement18)
        Me.FxSpread1.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.FxSpread1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FxSpread1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FxSpread1.HorizontalScroll.AutoRedraw = True
        Me.FxSpread1.HorizontalScroll.Enabled = False
        Me.FxSpread1.HorizontalScroll.LargeChange = 551
        Me.FxSpread1.HorizontalScroll.Location = New System.Drawing.Point(0, 61)
        Me.FxSpread1.HorizontalScroll.Maximum = 860
        Me.FxSpread1.HorizontalScroll.Name = "hScrollBar"
        Me.FxSpread1.HorizontalScroll.Size = New System.Drawing.Size(1152, 17)
        Me.FxSpread1.HorizontalScroll.TabIndex = 16
        Me.FxSpread1.HorizontalScroll.Visible = True
        Me.FxSpread1.Location = New System.Drawing.Point(0, 0)
        Me.FxSpread1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.FxSpread1.Name = "FxSpread1"
        Me.FxSpread1.RecordCount = 1
        FxSpreadRowElement1.Height = 23
        FxSpreadRowElement1.Lock = True
        FxSpreadRowElement2.Height = 23
        FxSpreadRowElement2.Lock = True
        FxSpreadRowElement3.Height = 23
        FxSpreadRowElement3.Lock = True
        Me.FxSpread1.Rows.Add(FxSpreadRowElement1)
        Me.FxSpread1.Rows.Add(FxSpreadRowElement2)
        Me.FxSpread1.Rows.Add(FxSpreadRowElement3)
        FxSpreadMappingCell1.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell1.Column = 0
        FxSpreadMappingCell1.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell1.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell1.Row = 0
        FxSpreadMappingCell1.RowSpan = 1
        FxSpreadMappingCell1.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell2.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell2.Column = 1
        FxSpreadMappingCell2.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell2.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell2.Row = 0
        FxSpreadMappingCell2.RowSpan = 1
        FxSpreadMappingCell2.Text = "チーム名"
        FxSpreadMappingCell2.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell3.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell3.Column = 2
        FxSpreadMappingCell3.ColumnSpan = 14
        FxSpreadMappingCell3.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell3.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell3.Row = 0
        FxSpreadMappingCell3.Text = "イニング"
        FxSpreadMappingCell3.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell4.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell4.Column = 3
        FxSpreadMappingCell4.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell4.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell4.Row = 0
        FxSpreadMappingCell4.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell5.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell5.Column = 4
        FxSpreadMappingCell5.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell5.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell5.Row = 0
        FxSpreadMappingCell5.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell6.Column = 5
        FxSpreadMappingCell6.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell6.Row = 0
        FxSpreadMappingCell6.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell7.Column = 6
        FxSpreadMappingCell7.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell7.Row = 0
        FxSpreadMappingCell7.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell8.Column = 7
        FxSpreadMappingCell8.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell8.Row = 0
        FxSpreadMappingCell8.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell9.Column = 8
        FxSpreadMappingCell9.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell9.Row = 0
        FxSpreadMappingCell9.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell10.Column = 9
        FxSpreadMappingCell10.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell10.Row = 0
        FxSpreadMappingCell10.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell11.Column = 10
        FxSpreadMappingCell11.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell11.Row = 0
        FxSpreadMappingCell11.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell12.Column = 11
        FxSpreadMappingCell12.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell12.Row = 0
        FxSpreadMappingCell12.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell13.Column = 12
        FxSpreadMappingCell13.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell13.Row = 0
        FxSpreadMappingCell13.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell14.Column = 13
        FxSpreadMappingCell14.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell14.Row = 0
        FxSpreadMappingCell14.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell15.Column = 14
        FxSpreadMappingCell15.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell15.Row = 0
        FxSpreadMappingCell15.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell16.Column = 15
        FxSpreadMappingCell16.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell16.Row = 0
        FxSpreadMappingCell16.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell17.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell17.Column = 16
        FxSpreadMappingCell17.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell17.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell17.Row = 0
        FxSpreadMappingCell17.RowSpan = 1
        FxSpreadMappingCell17.Text = "合計"
        FxSpreadMappingCell17.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell18.Column = 17
        FxSpreadMappingCell18.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell18.Row = 0
        FxSpreadMappingCell18.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell19.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell19.Column = 0
        FxSpreadMappingCell19.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell19.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell19.Row = 1
        FxSpreadMappingCell19.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell20.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell20.Column = 1
        FxSpreadMappingCell20.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell20.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell20.Row = 1
        FxSpreadMappingCell20.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell21.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell21.Column = 2
        FxSpreadMappingCell21.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell21.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell21.Row = 1
        FxSpreadMappingCell21.Text = "１"
        FxSpreadMappingCell21.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell22.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell22.Column = 3
        FxSpreadMappingCell22.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell22.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell22.Row = 1
        FxSpreadMappingCell22.Text = "２"
        FxSpreadMappingCell22.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell23.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell23.Column = 4
        FxSpreadMappingCell23.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell23.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell23.Row = 1
        FxSpreadMappingCell23.Text = "３"
        FxSpreadMappingCell23.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell24.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell24.Column = 5
        FxSpreadMappingCell24.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell24.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell24.Row = 1
        FxSpreadMappingCell24.Text = "４"
        FxSpreadMappingCell24.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell25.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell25.Column = 6
        FxSpreadMappingCell25.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell25.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell25.Row = 1
        FxSpreadMappingCell25.Text = "５"
        FxSpreadMappingCell25.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell26.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell26.Column = 7
        FxSpreadMappingCell26.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell26.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell26.Row = 1
        FxSpreadMappingCell26.Text = "６"
        FxSpreadMappingCell26.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell27.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell27.Column = 8
        FxSpreadMappingCell27.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell27.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell27.Row = 1
        FxSpreadMappingCell27.Text = "７"
        FxSpreadMappingCell27.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell28.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell28.Column = 9
        FxSpreadMappingCell28.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell28.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell28.Row = 1
        FxSpreadMappingCell28.Text = "８"
        FxSpreadMappingCell28.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell29.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell29.Column = 10
        FxSpreadMappingCell29.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell29.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell29.Row = 1
        FxSpreadMappingCell29.Text = "９"
        FxSpreadMappingCell29.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell30.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell30.Column = 11
        FxSpreadMappingCell30.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell30.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell30.Row = 1
        FxSpreadMappingCell30.Text = "１０"
        FxSpreadMappingCell30.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell31.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell31.Column = 12
        FxSpreadMappingCell31.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell31.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell31.Row = 1
        FxSpreadMappingCell31.Text = "１１"
        FxSpreadMappingCell31.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell32.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell32.Column = 13
        FxSpreadMappingCell32.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell32.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell32.Row = 1
        FxSpreadMappingCell32.Text = "１２"
        FxSpreadMappingCell32.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell33.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell33.Column = 14
        FxSpreadMappingCell33.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell33.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell33.Row = 1
        FxSpreadMappingCell33.Text = "１３"
        FxSpreadMappingCell33.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell34.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell34.Column = 15
        FxSpreadMappingCell34.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell34.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell34.Row = 1
        FxSpreadMappingCell34.Text = "１４"
        FxSpreadMappingCell34.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell35.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell35.Column = 16
        FxSpreadMappingCell35.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell35.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell35.Row = 1
        FxSpreadMappingCell35.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell36.Column = 17
        FxSpreadMappingCell36.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell36.Row = 1
        FxSpreadMappingCell36.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell37.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell37.Column = 0
        FxSpreadMappingCell37.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell37.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell37.Row = 2
        FxSpreadMappingCell37.TabStop = False
        FxSpreadMappingCell37.Text = "先攻"
        FxSpreadMappingCell37.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell38.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        FxSpreadMappingCell38.Column = 1
        FxSpreadMappingCell38.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.TextBox
        FxSpreadMappingCell38.DisplayMember = "チーム名"
        FxSpreadMappingCell38.Edit = True
        FxSpreadMappingCell38.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell38.MappingName = "TEAM_NM"
        FxSpreadMappingCell38.Row = 2
        FxSpreadMappingCell38.ValueMember = "チーム番号"
        FxSpreadMappingCell38.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell39.Column = 2
        FxSpreadMappingCell39.Edit = True
        FxSpreadMappingCell39.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell39.MappingName = "INNING1"
        FxSpreadMappingCell39.MaxLength = 3
        FxSpreadMappingCell39.Row = 2
        FxSpreadMappingCell39.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell40.Column = 3
        FxSpreadMappingCell40.Edit = True
        FxSpreadMappingCell40.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell40.MappingName = "INNING2"
        FxSpreadMappingCell40.MaxLength = 3
        FxSpreadMappingCell40.Row = 2
        FxSpreadMappingCell40.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell41.Column = 4
        FxSpreadMappingCell41.Edit = True
        FxSpreadMappingCell41.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell41.MappingName = "INNING3"
        FxSpreadMappingCell41.MaxLength = 3
        FxSpreadMappingCell41.Row = 2
        FxSpreadMappingCell41.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell42.Column = 5
        FxSpreadMappingCell42.Edit = True
        FxSpreadMappingCell42.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell42.MappingName = "INNING4"
        FxSpreadMappingCell42.MaxLength = 3
        FxSpreadMappingCell42.Row = 2
        FxSpreadMappingCell42.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell43.Column = 6
        FxSpreadMappingCell43.Edit = True
        FxSpreadMappingCell43.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell43.MappingName = "INNING5"
        FxSpreadMappingCell43.MaxLength = 3
        FxSpreadMappingCell43.Row = 2
        FxSpreadMappingCell43.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell44.Column = 7
        FxSpreadMappingCell44.Edit = True
        FxSpreadMappingCell44.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell44.MappingName = "INNING6"
        FxSpreadMappingCell44.MaxLength = 3
        FxSpreadMappingCell44.Row = 2
        FxSpreadMappingCell44.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell45.Column = 8
        FxSpreadMappingCell45.Edit = True
        FxSpreadMappingCell45.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell45.MappingName = "INNING7"
        FxSpreadMappingCell45.MaxLength = 3
        FxSpreadMappingCell45.Row = 2
        FxSpreadMappingCell45.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell46.Column = 9
        FxSpreadMappingCell46.Edit = True
        FxSpreadMappingCell46.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell46.MappingName = "INNING8"
        FxSpreadMappingCell46.MaxLength = 3
        FxSpreadMappingCell46.Row = 2
        FxSpreadMappingCell46.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell47.Column = 10
        FxSpreadMappingCell47.Edit = True
        FxSpreadMappingCell47.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell47.MappingName = "INNING9"
        FxSpreadMappingCell47.MaxLength = 3
        FxSpreadMappingCell47.Row = 2
        FxSpreadMappingCell47.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell48.Column = 11
        FxSpreadMappingCell48.Edit = True
        FxSpreadMappingCell48.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell48.MappingName = "INNING10"
        FxSpreadMappingCell48.MaxLength = 3
        FxSpreadMappingCell48.Row = 2
        FxSpreadMappingCell48.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell49.Column = 12
        FxSpreadMappingCell49.Edit = True
        FxSpreadMappingCell49.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell49.MappingName = "INNING11"
        FxSpreadMappingCell49.MaxLength = 3
        FxSpreadMappingCell49.Row = 2
        FxSpreadMappingCell49.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell50.Column = 13
        FxSpreadMappingCell50.Edit = True
        FxSpreadMappingCell50.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell50.MappingName = "INNING12"
        FxSpreadMappingCell50.MaxLength = 3
        FxSpreadMappingCell50.Row = 2
        FxSpreadMappingCell50.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell51.Column = 14
        FxSpreadMappingCell51.Edit = True
        FxSpreadMappingCell51.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell51.MappingName = "INNING13"
        FxSpreadMappingCell51.MaxLength = 3
        FxSpreadMappingCell51.Row = 2
        FxSpreadMappingCell51.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell52.Column = 15
        FxSpreadMappingCell52.Edit = True
        FxSpreadMappingCell52.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell52.MappingName = "INNING14"
        FxSpreadMappingCell52.MaxLength = 3
        FxSpreadMappingCell52.Row = 2
        FxSpreadMappingCell52.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell53.Column = 16
        FxSpreadMappingCell53.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell53.MappingName = "TOTAL"
        FxSpreadMappingCell53.Row = 2
        FxSpreadMappingCell53.TabStop = False
        FxSpreadMappingCell53.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell54.Column = 17
        FxSpreadMappingCell54.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell54.MappingName = "TEAM_NO"
        FxSpreadMappingCell54.Row = 2
        FxSpreadMappingCell54.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell1)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell2)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell3)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell4)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell5)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell6)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell7)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell8)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell9)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell10)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell11)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell12)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell13)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell14)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell15)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell16)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell17)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell18)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell19)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell20)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell21)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell22)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell23)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell24)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell25)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell26)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell27)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell28)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell29)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell30)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell31)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell32)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell33)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell34)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell35)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell36)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell37)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell38)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell39)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell40)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell41)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell42)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell43)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell44)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell45)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell46)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell47)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell48)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell49)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell50)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell51)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell52)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell53)
        Me.FxSpread1.SettingCells.Add(FxSpreadMappingCell54)
        Me.FxSpread1.Size = New System.Drawing.Size(1173, 82)
        Me.FxSpread1.TabIndex = 55
        Me.FxSpread1.TitleColumnCount = 1
        Me.FxSpread1.TitleRowCount = 2
        Me.FxSpread1.TitleRowSelectKeepOut = True
        Me.FxSpread1.VerticalScroll.AutoRedraw = True
        Me.FxSpread1.VerticalScroll.Enabled = True
        Me.FxSpread1.VerticalScroll.LargeChange = 15
        Me.FxSpread1.VerticalScroll.Location = New System.Drawing.Point(1152, 0)
        Me.FxSpread1.VerticalScroll.Maximum = 23
        Me.FxSpread1.VerticalScroll.Name = "vScrollBar"
        Me.FxSpread1.VerticalScroll.Size = New System.Drawing.Size(17, 61)
        Me.FxSpread1.VerticalScroll.TabIndex = 17
        Me.FxSpread1.VerticalScroll.Visible = True
        Me.FxSpread1.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(0, 0)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1173, 582)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.TabPage1.Controls.Add(Me.SplitContainer2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1165, 556)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "先攻"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(3, 3)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.spd01)
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.spd04)
        Me.SplitContainer2.Size = New System.Drawing.Size(1159, 550)
        Me.SplitContainer2.SplitterDistance = 233
        Me.SplitContainer2.TabIndex = 0
        '
        'spd01
        '
        Me.spd01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd01.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd01.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        FxSpreadColumnElement19.Lock = True
        FxSpreadColumnElement19.Width = 50
        FxSpreadColumnElement20.Lock = True
        FxSpreadColumnElement20.Width = 60
        FxSpreadColumnElement21.Lock = True
        FxSpreadColumnElement21.Width = 0
        FxSpreadColumnElement22.Lock = True
        FxSpreadColumnElement22.Width = 0
        FxSpreadColumnElement23.Lock = True
        FxSpreadColumnElement23.Width = 190
        FxSpreadColumnElement24.Lock = True
        FxSpreadColumnElement24.Width = 50
        FxSpreadColumnElement25.Lock = True
        FxSpreadColumnElement25.Width = 50
        FxSpreadColumnElement26.Lock = True
        FxSpreadColumnElement26.Width = 50
        FxSpreadColumnElement27.Lock = True
        FxSpreadColumnElement27.Width = 50
        FxSpreadColumnElement28.Lock = True
        FxSpreadColumnElement28.Width = 50
        FxSpreadColumnElement29.Lock = True
        FxSpreadColumnElement29.Width = 50
        FxSpreadColumnElement30.Width = 50
        FxSpreadColumnElement31.Width = 50
        FxSpreadColumnElement32.Width = 50
        FxSpreadColumnElement33.Width = 50
        FxSpreadColumnElement34.Width = 50
        FxSpreadColumnElement35.Width = 50
        FxSpreadColumnElement36.Width = 50
        FxSpreadColumnElement37.Width = 50
        FxSpreadColumnElement38.Width = 50
        FxSpreadColumnElement39.Width = 50
        Me.spd01.Columns.Add(FxSpreadColumnElement19)
        Me.spd01.Columns.Add(FxSpreadColumnElement20)
        Me.spd01.Columns.Add(FxSpreadColumnElement21)
        Me.spd01.Columns.Add(FxSpreadColumnElement22)
        Me.spd01.Columns.Add(FxSpreadColumnElement23)
        Me.spd01.Columns.Add(FxSpreadColumnElement24)
        Me.spd01.Columns.Add(FxSpreadColumnElement25)
        Me.spd01.Columns.Add(FxSpreadColumnElement26)
        Me.spd01.Columns.Add(FxSpreadColumnElement27)
        Me.spd01.Columns.Add(FxSpreadColumnElement28)
        Me.spd01.Columns.Add(FxSpreadColumnElement29)
        Me.spd01.Columns.Add(FxSpreadColumnElement30)
        Me.spd01.Columns.Add(FxSpreadColumnElement31)
        Me.spd01.Columns.Add(FxSpreadColumnElement32)
        Me.spd01.Columns.Add(FxSpreadColumnElement33)
        Me.spd01.Columns.Add(FxSpreadColumnElement34)
        Me.spd01.Columns.Add(FxSpreadColumnElement35)
        Me.spd01.Columns.Add(FxSpreadColumnElement36)
        Me.spd01.Columns.Add(FxSpreadColumnElement37)
        Me.spd01.Columns.Add(FxSpreadColumnElement38)
        Me.spd01.Columns.Add(FxSpreadColumnElement39)
        Me.spd01.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd01.Dock = System.Windows.Forms.DockStyle.Fill
        Me.spd01.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd01.HorizontalScroll.AutoRedraw = True
        Me.spd01.HorizontalScroll.Enabled = False
        Me.spd01.HorizontalScroll.LargeChange = 1105
        Me.spd01.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd01.HorizontalScroll.Maximum = 1150
        Me.spd01.HorizontalScroll.Name = "hScrollBar"
        Me.spd01.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd01.HorizontalScroll.TabIndex = 16
        Me.spd01.HorizontalScroll.Visible = False
        Me.spd01.Location = New System.Drawing.Point(0, 0)
        Me.spd01.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd01.Name = "spd01"
        Me.spd01.RecordCount = 1
        FxSpreadRowElement4.Height = 23
        FxSpreadRowElement4.Lock = True
        FxSpreadRowElement5.Lock = True
        Me.spd01.Rows.Add(FxSpreadRowElement4)
        Me.spd01.Rows.Add(FxSpreadRowElement5)
        Me.spd01.SelectMode = NC.Fx.Windows.Forms.FxSpread.Spread.CellSelectMode.Part
        FxSpreadMappingCell55.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell55.Column = 0
        FxSpreadMappingCell55.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell55.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell55.Row = 0
        FxSpreadMappingCell55.Text = "打者"
        FxSpreadMappingCell55.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell56.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell56.Column = 1
        FxSpreadMappingCell56.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell56.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell56.Row = 0
        FxSpreadMappingCell56.Text = "位置"
        FxSpreadMappingCell56.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell57.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell57.Column = 2
        FxSpreadMappingCell57.ColumnSpan = 1
        FxSpreadMappingCell57.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell57.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell57.Row = 0
        FxSpreadMappingCell57.Text = "背番号"
        FxSpreadMappingCell57.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell58.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell58.Column = 3
        FxSpreadMappingCell58.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell58.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell58.Row = 0
        FxSpreadMappingCell58.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell59.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell59.Column = 4
        FxSpreadMappingCell59.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell59.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell59.Row = 0
        FxSpreadMappingCell59.Text = "氏名"
        FxSpreadMappingCell59.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell60.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell60.Column = 5
        FxSpreadMappingCell60.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell60.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell60.Row = 0
        FxSpreadMappingCell60.Text = "通算打率"
        FxSpreadMappingCell60.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell61.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell61.Column = 6
        FxSpreadMappingCell61.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell61.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell61.Row = 0
        FxSpreadMappingCell61.Text = "打数"
        FxSpreadMappingCell61.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell62.Column = 7
        FxSpreadMappingCell62.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell62.Row = 0
        FxSpreadMappingCell62.Text = "安打"
        FxSpreadMappingCell62.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell63.Column = 8
        FxSpreadMappingCell63.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell63.Row = 0
        FxSpreadMappingCell63.Text = "打点"
        FxSpreadMappingCell63.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell64.Column = 9
        FxSpreadMappingCell64.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell64.Row = 0
        FxSpreadMappingCell64.Text = "１回"
        FxSpreadMappingCell64.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell65.Column = 10
        FxSpreadMappingCell65.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell65.Row = 0
        FxSpreadMappingCell65.Text = "２回"
        FxSpreadMappingCell65.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell66.Column = 11
        FxSpreadMappingCell66.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell66.Row = 0
        FxSpreadMappingCell66.Text = "３回"
        FxSpreadMappingCell66.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell67.Column = 12
        FxSpreadMappingCell67.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell67.Row = 0
        FxSpreadMappingCell67.Text = "４回"
        FxSpreadMappingCell67.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell68.Column = 13
        FxSpreadMappingCell68.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell68.Row = 0
        FxSpreadMappingCell68.Text = "５回"
        FxSpreadMappingCell68.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell69.Column = 14
        FxSpreadMappingCell69.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell69.Row = 0
        FxSpreadMappingCell69.Text = "６回"
        FxSpreadMappingCell69.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell70.Column = 15
        FxSpreadMappingCell70.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell70.Row = 0
        FxSpreadMappingCell70.Text = "７回"
        FxSpreadMappingCell70.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell71.Column = 16
        FxSpreadMappingCell71.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell71.Row = 0
        FxSpreadMappingCell71.Text = "８回"
        FxSpreadMappingCell71.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell72.Column = 17
        FxSpreadMappingCell72.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell72.Row = 0
        FxSpreadMappingCell72.Text = "９回"
        FxSpreadMappingCell72.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell73.Column = 18
        FxSpreadMappingCell73.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell73.Row = 0
        FxSpreadMappingCell73.Text = "10回"
        FxSpreadMappingCell73.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell74.Column = 19
        FxSpreadMappingCell74.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell74.Row = 0
        FxSpreadMappingCell74.Text = "11回"
        FxSpreadMappingCell74.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell75.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell75.Column = 0
        FxSpreadMappingCell75.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell75.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell75.MappingName = "NO"
        FxSpreadMappingCell75.Row = 1
        FxSpreadMappingCell75.TabStop = False
        FxSpreadMappingCell75.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell76.Column = 1
        FxSpreadMappingCell76.Edit = True
        FxSpreadMappingCell76.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell76.MappingName = "POSITION"
        FxSpreadMappingCell76.MaxLength = 2
        FxSpreadMappingCell76.Row = 1
        FxSpreadMappingCell76.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell77.Column = 2
        FxSpreadMappingCell77.Edit = True
        FxSpreadMappingCell77.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell77.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell77.MappingName = "BACK_NO"
        FxSpreadMappingCell77.MaxLength = 3
        FxSpreadMappingCell77.Row = 1
        FxSpreadMappingCell77.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell78.Column = 3
        FxSpreadMappingCell78.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxSpreadMappingCell78.Edit = True
        FxSpreadMappingCell78.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell78.Row = 1
        FxSpreadMappingCell78.TabStop = False
        FxSpreadMappingCell78.Text = "検索"
        FxSpreadMappingCell78.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell79.Alignment = System.Drawing.ContentAlignment.MiddleLeft
        FxSpreadMappingCell79.Column = 4
        FxSpreadMappingCell79.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell79.MappingName = "PLAYER_NM"
        FxSpreadMappingCell79.Row = 1
        FxSpreadMappingCell79.TabStop = False
        FxSpreadMappingCell79.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell80.Column = 5
        FxSpreadMappingCell80.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell80.MappingName = "DAHO"
        FxSpreadMappingCell80.Row = 1
        FxSpreadMappingCell80.TabStop = False
        FxSpreadMappingCell80.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell81.Column = 6
        FxSpreadMappingCell81.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxSpreadMappingCell81.Edit = True
        FxSpreadMappingCell81.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell81.Row = 1
        FxSpreadMappingCell81.TabStop = False
        FxSpreadMappingCell81.Text = "選択"
        FxSpreadMappingCell81.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell82.Column = 7
        FxSpreadMappingCell82.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell82.MappingName = "ID"
        FxSpreadMappingCell82.Row = 1
        FxSpreadMappingCell82.TabStop = False
        FxSpreadMappingCell82.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell83.Column = 8
        FxSpreadMappingCell83.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell83.MappingName = "TEAM_NO"
        FxSpreadMappingCell83.Row = 1
        FxSpreadMappingCell83.TabStop = False
        FxSpreadMappingCell83.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell84.Column = 9
        FxSpreadMappingCell84.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell84.MappingName = "PLAYER_NMK"
        FxSpreadMappingCell84.Row = 1
        FxSpreadMappingCell84.TabStop = False
        FxSpreadMappingCell84.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell85.Column = 10
        FxSpreadMappingCell85.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell85.MappingName = "SEISEKI_NO"
        FxSpreadMappingCell85.Row = 1
        FxSpreadMappingCell85.TabStop = False
        FxSpreadMappingCell85.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd01.SettingCells.Add(FxSpreadMappingCell55)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell56)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell57)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell58)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell59)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell60)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell61)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell62)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell63)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell64)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell65)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell66)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell67)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell68)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell69)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell70)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell71)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell72)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell73)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell74)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell75)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell76)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell77)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell78)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell79)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell80)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell81)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell82)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell83)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell84)
        Me.spd01.SettingCells.Add(FxSpreadMappingCell85)
        Me.spd01.Size = New System.Drawing.Size(1159, 233)
        Me.spd01.TabIndex = 13
        Me.spd01.TitleColumnCount = 1
        Me.spd01.TitleRowCount = 1
        Me.spd01.TitleRowSelectKeepOut = True
        Me.spd01.VerticalScroll.AutoRedraw = True
        Me.spd01.VerticalScroll.Enabled = False
        Me.spd01.VerticalScroll.LargeChange = 1
        Me.spd01.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd01.VerticalScroll.Maximum = 18
        Me.spd01.VerticalScroll.Name = "vScrollBar"
        Me.spd01.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd01.VerticalScroll.TabIndex = 17
        Me.spd01.VerticalScroll.Visible = False
        Me.spd01.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd01.ZebraStripeMode = True
        '
        'spd04
        '
        Me.spd04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.spd04.CellMoveNextKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Right
        Me.spd04.CellMovePrevKey = NC.Fx.Windows.Forms.FxSpread.Spread.CellMoveKey.Left
        FxSpreadColumnElement40.Lock = True
        FxSpreadColumnElement40.Width = 40
        FxSpreadColumnElement41.Lock = True
        FxSpreadColumnElement41.Width = 40
        FxSpreadColumnElement42.Lock = True
        FxSpreadColumnElement42.Width = 30
        FxSpreadColumnElement43.Lock = True
        FxSpreadColumnElement43.Width = 40
        FxSpreadColumnElement44.Lock = True
        FxSpreadColumnElement44.Width = 170
        FxSpreadColumnElement45.Lock = True
        FxSpreadColumnElement45.Width = 34
        FxSpreadColumnElement46.Lock = True
        FxSpreadColumnElement46.Width = 34
        FxSpreadColumnElement47.Lock = True
        FxSpreadColumnElement47.Width = 30
        FxSpreadColumnElement48.Lock = True
        FxSpreadColumnElement48.Width = 30
        FxSpreadColumnElement49.Lock = True
        FxSpreadColumnElement49.Width = 30
        FxSpreadColumnElement50.Lock = True
        FxSpreadColumnElement50.Width = 30
        FxSpreadColumnElement51.Lock = True
        FxSpreadColumnElement51.Width = 30
        FxSpreadColumnElement52.Lock = True
        FxSpreadColumnElement52.Width = 34
        FxSpreadColumnElement53.Lock = True
        FxSpreadColumnElement53.Width = 34
        FxSpreadColumnElement54.Lock = True
        FxSpreadColumnElement54.Width = 30
        FxSpreadColumnElement55.Lock = True
        FxSpreadColumnElement55.Width = 30
        FxSpreadColumnElement56.Lock = True
        FxSpreadColumnElement56.Width = 30
        FxSpreadColumnElement57.Lock = True
        FxSpreadColumnElement57.Width = 30
        FxSpreadColumnElement58.Lock = True
        FxSpreadColumnElement58.Width = 30
        FxSpreadColumnElement59.Lock = True
        FxSpreadColumnElement59.Width = 30
        FxSpreadColumnElement60.Lock = True
        FxSpreadColumnElement60.Width = 30
        FxSpreadColumnElement61.Lock = True
        FxSpreadColumnElement61.Width = 30
        FxSpreadColumnElement62.Lock = True
        FxSpreadColumnElement62.Width = 30
        FxSpreadColumnElement63.Lock = True
        FxSpreadColumnElement63.Width = 30
        FxSpreadColumnElement64.Lock = True
        FxSpreadColumnElement64.Width = 60
        FxSpreadColumnElement65.Width = 0
        Me.spd04.Columns.Add(FxSpreadColumnElement40)
        Me.spd04.Columns.Add(FxSpreadColumnElement41)
        Me.spd04.Columns.Add(FxSpreadColumnElement42)
        Me.spd04.Columns.Add(FxSpreadColumnElement43)
        Me.spd04.Columns.Add(FxSpreadColumnElement44)
        Me.spd04.Columns.Add(FxSpreadColumnElement45)
        Me.spd04.Columns.Add(FxSpreadColumnElement46)
        Me.spd04.Columns.Add(FxSpreadColumnElement47)
        Me.spd04.Columns.Add(FxSpreadColumnElement48)
        Me.spd04.Columns.Add(FxSpreadColumnElement49)
        Me.spd04.Columns.Add(FxSpreadColumnElement50)
        Me.spd04.Columns.Add(FxSpreadColumnElement51)
        Me.spd04.Columns.Add(FxSpreadColumnElement52)
        Me.spd04.Columns.Add(FxSpreadColumnElement53)
        Me.spd04.Columns.Add(FxSpreadColumnElement54)
        Me.spd04.Columns.Add(FxSpreadColumnElement55)
        Me.spd04.Columns.Add(FxSpreadColumnElement56)
        Me.spd04.Columns.Add(FxSpreadColumnElement57)
        Me.spd04.Columns.Add(FxSpreadColumnElement58)
        Me.spd04.Columns.Add(FxSpreadColumnElement59)
        Me.spd04.Columns.Add(FxSpreadColumnElement60)
        Me.spd04.Columns.Add(FxSpreadColumnElement61)
        Me.spd04.Columns.Add(FxSpreadColumnElement62)
        Me.spd04.Columns.Add(FxSpreadColumnElement63)
        Me.spd04.Columns.Add(FxSpreadColumnElement64)
        Me.spd04.Columns.Add(FxSpreadColumnElement65)
        Me.spd04.DisabledForeColor = System.Drawing.SystemColors.Control
        Me.spd04.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.spd04.HorizontalScroll.AutoRedraw = True
        Me.spd04.HorizontalScroll.Enabled = True
        Me.spd04.HorizontalScroll.LargeChange = 515
        Me.spd04.HorizontalScroll.Location = New System.Drawing.Point(5, 164)
        Me.spd04.HorizontalScroll.Maximum = 926
        Me.spd04.HorizontalScroll.Name = "hScrollBar"
        Me.spd04.HorizontalScroll.Size = New System.Drawing.Size(202, 17)
        Me.spd04.HorizontalScroll.TabIndex = 16
        Me.spd04.HorizontalScroll.Visible = False
        Me.spd04.Location = New System.Drawing.Point(4, 4)
        Me.spd04.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.spd04.Name = "spd04"
        Me.spd04.NumberingMapItem = "NO"
        Me.spd04.RecordCount = 1
        FxSpreadRowElement6.Height = 19
        FxSpreadRowElement6.Lock = True
        FxSpreadRowElement7.Height = 49
        FxSpreadRowElement7.Lock = True
        FxSpreadRowElement8.Height = 19
        FxSpreadRowElement8.Lock = True
        Me.spd04.Rows.Add(FxSpreadRowElement6)
        Me.spd04.Rows.Add(FxSpreadRowElement7)
        Me.spd04.Rows.Add(FxSpreadRowElement8)
        FxSpreadMappingCell86.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell86.Column = 0
        FxSpreadMappingCell86.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell86.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell86.Row = 0
        FxSpreadMappingCell86.RowSpan = 1
        FxSpreadMappingCell86.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell87.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell87.Column = 1
        FxSpreadMappingCell87.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell87.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell87.Row = 0
        FxSpreadMappingCell87.RowSpan = 1
        FxSpreadMappingCell87.Text = "投方L:左"
        FxSpreadMappingCell87.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell88.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell88.Column = 2
        FxSpreadMappingCell88.ColumnSpan = 1
        FxSpreadMappingCell88.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell88.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell88.Row = 0
        FxSpreadMappingCell88.RowSpan = 1
        FxSpreadMappingCell88.Text = "背番号"
        FxSpreadMappingCell88.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell89.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell89.Column = 3
        FxSpreadMappingCell89.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell89.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell89.Row = 0
        FxSpreadMappingCell89.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell90.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell90.Column = 4
        FxSpreadMappingCell90.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell90.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell90.Row = 0
        FxSpreadMappingCell90.RowSpan = 1
        FxSpreadMappingCell90.Text = "選手名"
        FxSpreadMappingCell90.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell91.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell91.Column = 5
        FxSpreadMappingCell91.ColumnSpan = 1
        FxSpreadMappingCell91.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell91.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell91.Row = 0
        FxSpreadMappingCell91.Text = "投球回数"
        FxSpreadMappingCell91.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell92.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell92.Column = 6
        FxSpreadMappingCell92.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell92.Row = 0
        FxSpreadMappingCell92.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell93.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell93.Column = 7
        FxSpreadMappingCell93.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell93.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell93.Row = 0
        FxSpreadMappingCell93.RowSpan = 1
        FxSpreadMappingCell93.Text = "打者数"
        FxSpreadMappingCell93.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell94.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell94.Column = 8
        FxSpreadMappingCell94.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell94.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell94.Row = 0
        FxSpreadMappingCell94.RowSpan = 1
        FxSpreadMappingCell94.Text = "打数"
        FxSpreadMappingCell94.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell95.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell95.Column = 9
        FxSpreadMappingCell95.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell95.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell95.Row = 0
        FxSpreadMappingCell95.RowSpan = 1
        FxSpreadMappingCell95.Text = "被安打"
        FxSpreadMappingCell95.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell96.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell96.Column = 10
        FxSpreadMappingCell96.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell96.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell96.Row = 0
        FxSpreadMappingCell96.RowSpan = 1
        FxSpreadMappingCell96.Text = "失点"
        FxSpreadMappingCell96.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell97.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell97.Column = 11
        FxSpreadMappingCell97.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell97.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell97.Row = 0
        FxSpreadMappingCell97.RowSpan = 1
        FxSpreadMappingCell97.Text = "自責点"
        FxSpreadMappingCell97.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell98.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell98.Column = 12
        FxSpreadMappingCell98.ColumnSpan = 1
        FxSpreadMappingCell98.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell98.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell98.Row = 0
        FxSpreadMappingCell98.Text = "被犠牲打"
        FxSpreadMappingCell98.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell99.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell99.Column = 13
        FxSpreadMappingCell99.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell99.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell99.Row = 0
        FxSpreadMappingCell99.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell100.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell100.Column = 14
        FxSpreadMappingCell100.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell100.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell100.Row = 0
        FxSpreadMappingCell100.RowSpan = 1
        FxSpreadMappingCell100.Text = "与四球"
        FxSpreadMappingCell100.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell101.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell101.Column = 15
        FxSpreadMappingCell101.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell101.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell101.Row = 0
        FxSpreadMappingCell101.RowSpan = 1
        FxSpreadMappingCell101.Text = "与死球"
        FxSpreadMappingCell101.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell102.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell102.Column = 16
        FxSpreadMappingCell102.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell102.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell102.Row = 0
        FxSpreadMappingCell102.RowSpan = 1
        FxSpreadMappingCell102.Text = "奪三振"
        FxSpreadMappingCell102.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell103.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell103.Column = 17
        FxSpreadMappingCell103.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell103.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell103.Row = 0
        FxSpreadMappingCell103.RowSpan = 1
        FxSpreadMappingCell103.Text = "被本塁打"
        FxSpreadMappingCell103.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell104.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell104.Column = 18
        FxSpreadMappingCell104.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell104.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell104.Row = 0
        FxSpreadMappingCell104.RowSpan = 1
        FxSpreadMappingCell104.Text = "暴投"
        FxSpreadMappingCell104.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell105.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell105.Column = 19
        FxSpreadMappingCell105.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell105.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell105.Row = 0
        FxSpreadMappingCell105.RowSpan = 1
        FxSpreadMappingCell105.Text = "不正投球"
        FxSpreadMappingCell105.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell106.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell106.Column = 20
        FxSpreadMappingCell106.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell106.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell106.Row = 0
        FxSpreadMappingCell106.RowSpan = 1
        FxSpreadMappingCell106.Text = "打撃妨害"
        FxSpreadMappingCell106.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell107.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell107.Column = 21
        FxSpreadMappingCell107.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell107.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell107.Row = 0
        FxSpreadMappingCell107.RowSpan = 1
        FxSpreadMappingCell107.Text = "投球数"
        FxSpreadMappingCell107.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell108.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell108.Column = 22
        FxSpreadMappingCell108.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell108.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell108.Row = 0
        FxSpreadMappingCell108.RowSpan = 1
        FxSpreadMappingCell108.Text = "勝 ‥ 1"
        FxSpreadMappingCell108.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell109.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell109.Column = 23
        FxSpreadMappingCell109.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell109.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell109.Row = 0
        FxSpreadMappingCell109.RowSpan = 1
        FxSpreadMappingCell109.Text = "負 ‥ 1"
        FxSpreadMappingCell109.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell110.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell110.Column = 24
        FxSpreadMappingCell110.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell110.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell110.Row = 0
        FxSpreadMappingCell110.RowSpan = 1
        FxSpreadMappingCell110.Text = "防御率"
        FxSpreadMappingCell110.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell111.Column = 25
        FxSpreadMappingCell111.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell111.Row = 0
        FxSpreadMappingCell111.Text = "通算成績番号"
        FxSpreadMappingCell111.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell112.Column = 0
        FxSpreadMappingCell112.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell112.Row = 1
        FxSpreadMappingCell112.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell113.Column = 1
        FxSpreadMappingCell113.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell113.Row = 1
        FxSpreadMappingCell113.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell114.Column = 2
        FxSpreadMappingCell114.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell114.Row = 1
        FxSpreadMappingCell114.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell115.Column = 3
        FxSpreadMappingCell115.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell115.Row = 1
        FxSpreadMappingCell115.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell116.Column = 4
        FxSpreadMappingCell116.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell116.Row = 1
        FxSpreadMappingCell116.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell117.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell117.Column = 5
        FxSpreadMappingCell117.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell117.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell117.Row = 1
        FxSpreadMappingCell117.Text = "回"
        FxSpreadMappingCell117.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell118.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell118.Column = 6
        FxSpreadMappingCell118.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell118.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell118.Row = 1
        FxSpreadMappingCell118.Text = "ｎ"
        FxSpreadMappingCell118.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell119.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell119.Column = 7
        FxSpreadMappingCell119.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell119.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell119.Row = 1
        FxSpreadMappingCell119.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell120.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell120.Column = 8
        FxSpreadMappingCell120.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell120.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell120.Row = 1
        FxSpreadMappingCell120.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell121.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell121.Column = 9
        FxSpreadMappingCell121.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell121.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell121.Row = 1
        FxSpreadMappingCell121.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell122.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell122.Column = 10
        FxSpreadMappingCell122.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell122.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell122.Row = 1
        FxSpreadMappingCell122.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell123.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell123.Column = 11
        FxSpreadMappingCell123.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell123.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell123.Row = 1
        FxSpreadMappingCell123.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell124.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell124.Column = 12
        FxSpreadMappingCell124.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell124.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell124.Row = 1
        FxSpreadMappingCell124.Text = "バント"
        FxSpreadMappingCell124.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell125.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell125.Column = 13
        FxSpreadMappingCell125.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell125.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell125.Row = 1
        FxSpreadMappingCell125.Text = "フライ"
        FxSpreadMappingCell125.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell126.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell126.Column = 14
        FxSpreadMappingCell126.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell126.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell126.Row = 1
        FxSpreadMappingCell126.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell127.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell127.Column = 15
        FxSpreadMappingCell127.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell127.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell127.Row = 1
        FxSpreadMappingCell127.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell128.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell128.Column = 16
        FxSpreadMappingCell128.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell128.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell128.Row = 1
        FxSpreadMappingCell128.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell129.Column = 17
        FxSpreadMappingCell129.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell129.Row = 1
        FxSpreadMappingCell129.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell130.Column = 18
        FxSpreadMappingCell130.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell130.Row = 1
        FxSpreadMappingCell130.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell131.Column = 19
        FxSpreadMappingCell131.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell131.Row = 1
        FxSpreadMappingCell131.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell132.Column = 20
        FxSpreadMappingCell132.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell132.Row = 1
        FxSpreadMappingCell132.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell133.Column = 21
        FxSpreadMappingCell133.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell133.Row = 1
        FxSpreadMappingCell133.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell134.Column = 22
        FxSpreadMappingCell134.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell134.Row = 1
        FxSpreadMappingCell134.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell135.Column = 23
        FxSpreadMappingCell135.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell135.Row = 1
        FxSpreadMappingCell135.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell136.Column = 24
        FxSpreadMappingCell136.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell136.Row = 1
        FxSpreadMappingCell136.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell137.Column = 25
        FxSpreadMappingCell137.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell137.Row = 1
        FxSpreadMappingCell137.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell138.BackColor = System.Drawing.Color.FromArgb(CType(CType(78, Byte), Integer), CType(CType(125, Byte), Integer), CType(CType(214, Byte), Integer))
        FxSpreadMappingCell138.Column = 0
        FxSpreadMappingCell138.ForeColor = System.Drawing.Color.White
        FxSpreadMappingCell138.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell138.MappingName = "NO"
        FxSpreadMappingCell138.Row = 2
        FxSpreadMappingCell138.TabStop = False
        FxSpreadMappingCell138.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell139.Column = 1
        FxSpreadMappingCell139.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.EasyCombo
        FxSpreadMappingCell139.Edit = True
        FxSpreadMappingCell139.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.StringValidation
        FxSpreadMappingCell139.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell139.MappingName = "COL1"
        FxSpreadMappingCell139.PermitChars = New Char() {Global.Microsoft.VisualBasic.ChrW(76), Global.Microsoft.VisualBasic.ChrW(82)}
        FxSpreadMappingCell139.Row = 2
        FxSpreadMappingCell139.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell140.Column = 2
        FxSpreadMappingCell140.Edit = True
        FxSpreadMappingCell140.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Kana
        FxSpreadMappingCell140.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell140.MappingName = "COL2"
        FxSpreadMappingCell140.MaxLength = 3
        FxSpreadMappingCell140.Row = 2
        FxSpreadMappingCell140.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell141.Column = 3
        FxSpreadMappingCell141.ControlType = NC.Fx.Windows.Forms.FxSpread.Spread.ControlType.Button
        FxSpreadMappingCell141.Edit = True
        FxSpreadMappingCell141.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell141.Row = 2
        FxSpreadMappingCell141.TabStop = False
        FxSpreadMappingCell141.Text = "検索"
        FxSpreadMappingCell141.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell142.Column = 4
        FxSpreadMappingCell142.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell142.MappingName = "COL3"
        FxSpreadMappingCell142.Row = 2
        FxSpreadMappingCell142.TabStop = False
        FxSpreadMappingCell142.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell143.Column = 5
        FxSpreadMappingCell143.Edit = True
        FxSpreadMappingCell143.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell143.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell143.MappingName = "COL4"
        FxSpreadMappingCell143.MaxLength = 2
        FxSpreadMappingCell143.PermitChars = New Char() {Global.Microsoft.VisualBasic.ChrW(49), Global.Microsoft.VisualBasic.ChrW(50), Global.Microsoft.VisualBasic.ChrW(51)}
        FxSpreadMappingCell143.Row = 2
        FxSpreadMappingCell143.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell144.Column = 6
        FxSpreadMappingCell144.Edit = True
        FxSpreadMappingCell144.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell144.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell144.MappingName = "COL5"
        FxSpreadMappingCell144.MaxLength = 1
        FxSpreadMappingCell144.Row = 2
        FxSpreadMappingCell144.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell145.Column = 7
        FxSpreadMappingCell145.Edit = True
        FxSpreadMappingCell145.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell145.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell145.MappingName = "COL6"
        FxSpreadMappingCell145.MaxLength = 2
        FxSpreadMappingCell145.Row = 2
        FxSpreadMappingCell145.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell146.Column = 8
        FxSpreadMappingCell146.Edit = True
        FxSpreadMappingCell146.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell146.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell146.MappingName = "COL7"
        FxSpreadMappingCell146.MaxLength = 2
        FxSpreadMappingCell146.Row = 2
        FxSpreadMappingCell146.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell147.Column = 9
        FxSpreadMappingCell147.Edit = True
        FxSpreadMappingCell147.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell147.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell147.MappingName = "COL8"
        FxSpreadMappingCell147.MaxLength = 2
        FxSpreadMappingCell147.Row = 2
        FxSpreadMappingCell147.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell148.Column = 10
        FxSpreadMappingCell148.Edit = True
        FxSpreadMappingCell148.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell148.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell148.MappingName = "COL9"
        FxSpreadMappingCell148.MaxLength = 2
        FxSpreadMappingCell148.Row = 2
        FxSpreadMappingCell148.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell149.Column = 11
        FxSpreadMappingCell149.Edit = True
        FxSpreadMappingCell149.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell149.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell149.MappingName = "COL10"
        FxSpreadMappingCell149.MaxLength = 2
        FxSpreadMappingCell149.Row = 2
        FxSpreadMappingCell149.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell150.Column = 12
        FxSpreadMappingCell150.Edit = True
        FxSpreadMappingCell150.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell150.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell150.MappingName = "COL11"
        FxSpreadMappingCell150.MaxLength = 2
        FxSpreadMappingCell150.Row = 2
        FxSpreadMappingCell150.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell151.Column = 13
        FxSpreadMappingCell151.Edit = True
        FxSpreadMappingCell151.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell151.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell151.MappingName = "COL12"
        FxSpreadMappingCell151.MaxLength = 2
        FxSpreadMappingCell151.Row = 2
        FxSpreadMappingCell151.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell152.Column = 14
        FxSpreadMappingCell152.Edit = True
        FxSpreadMappingCell152.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell152.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell152.MappingName = "COL13"
        FxSpreadMappingCell152.MaxLength = 2
        FxSpreadMappingCell152.Row = 2
        FxSpreadMappingCell152.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell153.Column = 15
        FxSpreadMappingCell153.Edit = True
        FxSpreadMappingCell153.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell153.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell153.MappingName = "COL14"
        FxSpreadMappingCell153.MaxLength = 2
        FxSpreadMappingCell153.Row = 2
        FxSpreadMappingCell153.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell154.Column = 16
        FxSpreadMappingCell154.Edit = True
        FxSpreadMappingCell154.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell154.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell154.MappingName = "COL15"
        FxSpreadMappingCell154.MaxLength = 2
        FxSpreadMappingCell154.Row = 2
        FxSpreadMappingCell154.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell155.Column = 17
        FxSpreadMappingCell155.Edit = True
        FxSpreadMappingCell155.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell155.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell155.MappingName = "COL16"
        FxSpreadMappingCell155.MaxLength = 2
        FxSpreadMappingCell155.Row = 2
        FxSpreadMappingCell155.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell156.Column = 18
        FxSpreadMappingCell156.Edit = True
        FxSpreadMappingCell156.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell156.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell156.MappingName = "COL17"
        FxSpreadMappingCell156.MaxLength = 2
        FxSpreadMappingCell156.Row = 2
        FxSpreadMappingCell156.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell157.Column = 19
        FxSpreadMappingCell157.Edit = True
        FxSpreadMappingCell157.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell157.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell157.MappingName = "COL18"
        FxSpreadMappingCell157.MaxLength = 2
        FxSpreadMappingCell157.Row = 2
        FxSpreadMappingCell157.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell158.Column = 20
        FxSpreadMappingCell158.Edit = True
        FxSpreadMappingCell158.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell158.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell158.MappingName = "COL19"
        FxSpreadMappingCell158.MaxLength = 2
        FxSpreadMappingCell158.Row = 2
        FxSpreadMappingCell158.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell159.Column = 21
        FxSpreadMappingCell159.Edit = True
        FxSpreadMappingCell159.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell159.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell159.MappingName = "COL20"
        FxSpreadMappingCell159.MaxLength = 3
        FxSpreadMappingCell159.Row = 2
        FxSpreadMappingCell159.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell160.Column = 22
        FxSpreadMappingCell160.Edit = True
        FxSpreadMappingCell160.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell160.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell160.MappingName = "COL21"
        FxSpreadMappingCell160.MaxLength = 1
        FxSpreadMappingCell160.PermitChars = New Char() {Global.Microsoft.VisualBasic.ChrW(48), Global.Microsoft.VisualBasic.ChrW(49)}
        FxSpreadMappingCell160.Row = 2
        FxSpreadMappingCell160.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell161.Column = 23
        FxSpreadMappingCell161.Edit = True
        FxSpreadMappingCell161.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell161.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell161.MappingName = "COL22"
        FxSpreadMappingCell161.MaxLength = 1
        FxSpreadMappingCell161.PermitChars = New Char() {Global.Microsoft.VisualBasic.ChrW(48), Global.Microsoft.VisualBasic.ChrW(49)}
        FxSpreadMappingCell161.Row = 2
        FxSpreadMappingCell161.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell162.Column = 24
        FxSpreadMappingCell162.InputMode = NC.Fx.Windows.Forms.EditControl.InputModeArgs.Numeric
        FxSpreadMappingCell162.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell162.MappingName = "COL23"
        FxSpreadMappingCell162.Row = 2
        FxSpreadMappingCell162.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        FxSpreadMappingCell163.Column = 25
        FxSpreadMappingCell163.LinkColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer))
        FxSpreadMappingCell163.MappingName = "COL25"
        FxSpreadMappingCell163.Row = 2
        FxSpreadMappingCell163.VisitedLinkColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.spd04.SettingCells.Add(FxSpreadMappingCell86)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell87)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell88)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell89)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell90)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell91)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell92)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell93)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell94)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell95)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell96)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell97)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell98)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell99)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell100)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell101)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell102)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell103)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell104)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell105)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell106)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell107)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell108)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell109)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell110)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell111)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell112)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell113)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell114)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell115)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell116)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell117)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell118)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell119)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell120)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell121)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell122)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell123)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell124)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell125)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell126)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell127)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell128)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell129)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell130)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell131)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell132)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell133)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell134)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell135)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell136)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell137)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell138)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell139)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell140)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell141)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell142)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell143)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell144)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell145)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell146)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell147)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell148)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell149)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell150)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell151)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell152)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell153)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell154)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell155)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell156)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell157)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell158)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell159)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell160)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell161)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell162)
        Me.spd04.SettingCells.Add(FxSpreadMappingCell163)
        Me.spd04.Size = New System.Drawing.Size(559, 233)
        Me.spd04.TabIndex = 66
        Me.spd04.TitleColumnCount = 1
        Me.spd04.TitleRowCount = 2
        Me.spd04.TitleRowSelectKeepOut = True
        Me.spd04.VerticalScroll.AutoRedraw = True
        Me.spd04.VerticalScroll.Enabled = False
        Me.spd04.VerticalScroll.LargeChange = 17
        Me.spd04.VerticalScroll.Location = New System.Drawing.Point(224, 9)
        Me.spd04.VerticalScroll.Maximum = 19
        Me.spd04.VerticalScroll.Name = "vScrollBar"
        Me.spd04.VerticalScroll.Size = New System.Drawing.Size(17, 143)
        Me.spd04.VerticalScroll.TabIndex = 17
        Me.spd04.VerticalScroll.Visible = False
        Me.spd04.ZebraStripeColor = System.Drawing.Color.FromArgb(CType(CType(196, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(247, Byte), Integer))
        Me.spd04.ZebraStripeMode = True
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.PeachPuff
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1165, 520)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "後攻"
        '
        'Body
        '
        FxBodyControl1.Target = Me.pnl01
        Me.Body.Controls.Add(FxBodyControl1)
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
        'SBE0201
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Bodys.Add(Me.Body)
        Me.ClientSize = New System.Drawing.Size(1195, 738)
        Me.Controls.Add(Me.pnl01)
        Me.Name = "SBE0201"
        Me.Text = "Form2"
        Me.Controls.SetChildIndex(Me.pnl01, 0)
        Me.Controls.SetChildIndex(Me.txtGameStyle, 0)
        Me.Controls.SetChildIndex(Me.txtPitcherCatcherMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtLongHitMaxCount, 0)
        Me.Controls.SetChildIndex(Me.txtMyteam, 0)
        Me.Controls.SetChildIndex(Me.txtMyteamNM, 0)
        Me.Controls.SetChildIndex(Me.txtMode, 0)
        Me.pnl01.ResumeLayout(False)
        Me.FxPanel2.ResumeLayout(False)
        Me.FxPanel3.ResumeLayout(False)
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        Me.SplitContainer2.ResumeLayout(False)
        Me.pnl04.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
