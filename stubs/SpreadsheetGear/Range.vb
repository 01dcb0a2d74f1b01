' Stand-in for SpreadsheetGear (commercial spreadsheet component): cell ranges with their font, borders,
' fill, alignment and column width, handed on to ClosedXML. Only the members the program calls.

Namespace SpreadsheetGear

    Public Interface IRange
        ''' <summary>The range at an A1-style address of the same sheet ("B3", "A1:Q1", "A:A").</summary>
        Default ReadOnly Property Item(ByVal address As String) As IRange
        ''' <summary>The cell at zero-based row and column offsets from this range's top-left cell.</summary>
        Default ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As IRange
        ReadOnly Property Cells As IRange
        ''' <summary>Entered as if typed: "=..." is a formula, a number becomes a number unless the cell is text-formatted ("@").</summary>
        Property Formula As String
        Property NumberFormat As String
        ReadOnly Property Font As IFont
        ReadOnly Property Borders As IBorders
        ReadOnly Property Interior As IInterior
        Property HorizontalAlignment As HAlign
        Property ColumnWidth As Double
        Sub Merge()
    End Interface

    Public Interface IFont
        Property Name As String
        Property Size As Double
        Property Bold As Boolean
    End Interface

    Public Interface IBorders
        Default ReadOnly Property Item(ByVal index As BordersIndex) As IBorder
    End Interface

    Public Interface IBorder
        Property LineStyle As LineStyle
        Property Weight As BorderWeight
    End Interface

    Public Interface IInterior
        Property Color As System.Drawing.Color
    End Interface

    Friend Class Range
        Implements IRange, IFont, IBorders, IInterior

        Private ReadOnly _sheet As IXLWorksheet
        ' Nothing stands for every cell of the sheet.
        Private ReadOnly _range As IXLRange
        Private ReadOnly _culture As Globalization.CultureInfo

        Public Sub New(ByVal sheet As IXLWorksheet, ByVal range As IXLRange, ByVal culture As Globalization.CultureInfo)
            _sheet = sheet
            _range = range
            _culture = culture
        End Sub

        Private ReadOnly Property Target As IXLRange
            Get
                If _range Is Nothing Then
                    Return _sheet.Range(1, 1, XLHelper.MaxRowNumber, XLHelper.MaxColumnNumber)
                End If
                Return _range
            End Get
        End Property

        Private ReadOnly Property Style As IXLStyle
            Get
                If _range Is Nothing Then
                    Return _sheet.Style
                End If
                Return _range.Style
            End Get
        End Property

        Public ReadOnly Property Item(ByVal address As String) As IRange Implements IRange.Item
            Get
                ' An address may name its corners in either order ("H12:I11"); the range is the same.
                Dim a As IXLRangeAddress = _sheet.Range(address).RangeAddress
                Return New Range(_sheet, _sheet.Range(Math.Min(a.FirstAddress.RowNumber, a.LastAddress.RowNumber), Math.Min(a.FirstAddress.ColumnNumber, a.LastAddress.ColumnNumber),
                                                      Math.Max(a.FirstAddress.RowNumber, a.LastAddress.RowNumber), Math.Max(a.FirstAddress.ColumnNumber, a.LastAddress.ColumnNumber)), _culture)
            End Get
        End Property

        Public ReadOnly Property Item(ByVal row As Integer, ByVal column As Integer) As IRange Implements IRange.Item
            Get
                Dim first As IXLAddress = Target.RangeAddress.FirstAddress
                Return New Range(_sheet, _sheet.Cell(first.RowNumber + row, first.ColumnNumber + column).AsRange(), _culture)
            End Get
        End Property

        Public ReadOnly Property Cells As IRange Implements IRange.Cells
            Get
                Return Me
            End Get
        End Property

        Public Property Formula As String Implements IRange.Formula
            Get
                Dim cell As IXLCell = Target.FirstCell()
                If cell.HasFormula Then
                    Return "=" & cell.FormulaA1
                End If
                Return cell.GetText()
            End Get
            Set(ByVal value As String)
                For Each cell As IXLCell In Target.Cells()
                    Enter(cell, value)
                Next
            End Set
        End Property

        ''' <summary>
        ''' Text that reads as a date, time or percentage ("2015/07/11", "50%") is stored as text in
        ''' this stub, while SpreadsheetGear, entering values as Excel does, turns it into a number
        ''' with a date or percent format.
        ''' </summary>
        Private Sub Enter(ByVal cell As IXLCell, ByVal text As String)
            Dim number As Double
            If String.IsNullOrEmpty(text) Then
                cell.Clear(XLClearOptions.Contents)
            ElseIf text.Length > 1 AndAlso text.StartsWith("=") Then
                cell.FormulaA1 = text.Substring(1)
            ElseIf cell.Style.NumberFormat.Format = "@" Then
                cell.Value = text
            ElseIf Double.TryParse(text, Globalization.NumberStyles.Float Or Globalization.NumberStyles.AllowThousands, _culture, number) Then
                cell.Value = number
            ElseIf String.Equals(text, "TRUE", StringComparison.OrdinalIgnoreCase) OrElse String.Equals(text, "FALSE", StringComparison.OrdinalIgnoreCase) Then
                cell.Value = String.Equals(text, "TRUE", StringComparison.OrdinalIgnoreCase)
            Else
                cell.Value = text
            End If
        End Sub

        Public Property NumberFormat As String Implements IRange.NumberFormat
            Get
                Return Style.NumberFormat.Format
            End Get
            Set(ByVal value As String)
                Style.NumberFormat.Format = value
            End Set
        End Property

        Public ReadOnly Property Font As IFont Implements IRange.Font
            Get
                Return Me
            End Get
        End Property

        Public Property FontName As String Implements IFont.Name
            Get
                Return Style.Font.FontName
            End Get
            Set(ByVal value As String)
                Style.Font.FontName = value
            End Set
        End Property

        Public Property FontSize As Double Implements IFont.Size
            Get
                Return Style.Font.FontSize
            End Get
            Set(ByVal value As Double)
                Style.Font.FontSize = value
            End Set
        End Property

        Public Property FontBold As Boolean Implements IFont.Bold
            Get
                Return Style.Font.Bold
            End Get
            Set(ByVal value As Boolean)
                Style.Font.Bold = value
            End Set
        End Property

        Public ReadOnly Property Borders As IBorders Implements IRange.Borders
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Border(ByVal index As BordersIndex) As IBorder Implements IBorders.Item
            Get
                Return New Edge(Target, index)
            End Get
        End Property

        Public ReadOnly Property Interior As IInterior Implements IRange.Interior
            Get
                Return Me
            End Get
        End Property

        Public Property Color As System.Drawing.Color Implements IInterior.Color
            Get
                Return Style.Fill.BackgroundColor.Color
            End Get
            Set(ByVal value As System.Drawing.Color)
                Style.Fill.BackgroundColor = XLColor.FromColor(value)
            End Set
        End Property

        Public Property HorizontalAlignment As HAlign Implements IRange.HorizontalAlignment
            Get
                ' Right, justified and the other ClosedXML alignments that HAlign lacks here read
                ' back as General in this stub, unlike SpreadsheetGear, whose HAlign reports them.
                Select Case Style.Alignment.Horizontal
                    Case XLAlignmentHorizontalValues.Left : Return HAlign.Left
                    Case XLAlignmentHorizontalValues.Center : Return HAlign.Center
                    Case XLAlignmentHorizontalValues.CenterContinuous : Return HAlign.CenterAcrossSelection
                    Case Else : Return HAlign.General
                End Select
            End Get
            Set(ByVal value As HAlign)
                Select Case value
                    Case HAlign.Left : Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Left
                    Case HAlign.Center : Style.Alignment.Horizontal = XLAlignmentHorizontalValues.Center
                    Case HAlign.CenterAcrossSelection : Style.Alignment.Horizontal = XLAlignmentHorizontalValues.CenterContinuous
                    Case Else : Style.Alignment.Horizontal = XLAlignmentHorizontalValues.General
                End Select
            End Set
        End Property

        ''' <summary>The width of the range's columns; 0 hides them.</summary>
        Public Property ColumnWidth As Double Implements IRange.ColumnWidth
            Get
                Return _sheet.Column(Target.RangeAddress.FirstAddress.ColumnNumber).Width
            End Get
            Set(ByVal value As Double)
                Dim columns As IXLColumns = _sheet.Columns(Target.RangeAddress.FirstAddress.ColumnNumber, Target.RangeAddress.LastAddress.ColumnNumber)
                If value = 0 Then
                    columns.Hide()
                Else
                    columns.Width = value
                End If
            End Set
        End Property

        Public Sub Merge() Implements IRange.Merge
            Target.Merge()
        End Sub

    End Class

    ''' <summary>One outer edge of a range: line style and weight together make ClosedXML's border style.</summary>
    Friend Class Edge
        Implements IBorder

        Private ReadOnly _range As IXLRange
        Private ReadOnly _index As BordersIndex

        Public Sub New(ByVal range As IXLRange, ByVal index As BordersIndex)
            _range = range
            _index = index
        End Sub

        Private Property Current As XLBorderStyleValues
            Get
                Select Case _index
                    Case BordersIndex.EdgeLeft : Return _range.FirstCell().Style.Border.LeftBorder
                    Case BordersIndex.EdgeTop : Return _range.FirstCell().Style.Border.TopBorder
                    Case Else : Return _range.LastCell().Style.Border.BottomBorder
                End Select
            End Get
            Set(ByVal value As XLBorderStyleValues)
                Select Case _index
                    Case BordersIndex.EdgeLeft : _range.FirstColumn().Style.Border.LeftBorder = value
                    Case BordersIndex.EdgeTop : _range.FirstRow().Style.Border.TopBorder = value
                    Case Else : _range.LastRow().Style.Border.BottomBorder = value
                End Select
            End Set
        End Property

        Public Property LineStyle As LineStyle Implements IBorder.LineStyle
            Get
                ' An edge with no border reads as Continuous here, and its Weight as Thin, whereas
                ' SpreadsheetGear reports LineStyle.None for it.
                Return If(Current = XLBorderStyleValues.Double, LineStyle.Double, LineStyle.Continuous)
            End Get
            Set(ByVal value As LineStyle)
                Current = StyleOf(value, Weight)
            End Set
        End Property

        Public Property Weight As BorderWeight Implements IBorder.Weight
            Get
                Select Case Current
                    Case XLBorderStyleValues.Hair : Return BorderWeight.Hairline
                    Case XLBorderStyleValues.Medium : Return BorderWeight.Medium
                    Case Else : Return BorderWeight.Thin
                End Select
            End Get
            Set(ByVal value As BorderWeight)
                Current = StyleOf(LineStyle, value)
            End Set
        End Property

        Private Shared Function StyleOf(ByVal style As LineStyle, ByVal weight As BorderWeight) As XLBorderStyleValues
            If style = LineStyle.Double Then
                Return XLBorderStyleValues.Double
            End If
            Select Case weight
                Case BorderWeight.Hairline : Return XLBorderStyleValues.Hair
                Case BorderWeight.Medium : Return XLBorderStyleValues.Medium
                Case Else : Return XLBorderStyleValues.Thin
            End Select
        End Function

    End Class

End Namespace
