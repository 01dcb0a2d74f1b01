' Stand-in for SpreadsheetGear (commercial spreadsheet component): workbook set, workbooks and worksheets,
' handed on to ClosedXML. Only the members the program calls.

Namespace SpreadsheetGear

    Public NotInheritable Class Factory

        Private Sub New()
        End Sub

        Public Shared Function GetWorkbookSet(ByVal culture As Globalization.CultureInfo) As IWorkbookSet
            Return New WorkbookSet(culture)
        End Function

        ''' <summary>Opens the book at path (a "\" in the path is taken as the folder separator).</summary>
        Public Shared Function GetWorkbook(ByVal path As String) As IWorkbook
            Return New Workbook(New XLWorkbook(LocalPath(path)), Globalization.CultureInfo.CurrentCulture)
        End Function

        Friend Shared Function LocalPath(ByVal path As String) As String
            If IO.Path.DirectorySeparatorChar <> "\"c Then
                Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End If
            Return path
        End Function

    End Class

    Public Interface IWorkbookSet
        ReadOnly Property Workbooks As IWorkbooks
    End Interface

    Public Interface IWorkbooks
        Function Add() As IWorkbook
    End Interface

    Public Interface IWorkbook
        ReadOnly Property Worksheets As IWorksheets
        Sub SaveAs(ByVal filename As String, ByVal format As FileFormat)
    End Interface

    Public Interface IWorksheets
        ''' <summary>The sheet at a zero-based index.</summary>
        Default ReadOnly Property Item(ByVal index As Integer) As IWorksheet
        Default ReadOnly Property Item(ByVal name As String) As IWorksheet
    End Interface

    Public Interface IWorksheet
        ''' <summary>All cells of the sheet.</summary>
        ReadOnly Property Cells As IRange
        Property Name As String
        Property Visible As SheetVisibility
    End Interface

    Friend Class WorkbookSet
        Implements IWorkbookSet, IWorkbooks

        Private ReadOnly _culture As Globalization.CultureInfo

        Public Sub New(ByVal culture As Globalization.CultureInfo)
            _culture = culture
        End Sub

        Public ReadOnly Property Workbooks As IWorkbooks Implements IWorkbookSet.Workbooks
            Get
                Return Me
            End Get
        End Property

        ''' <summary>A new book with one empty sheet, Sheet1.</summary>
        Public Function Add() As IWorkbook Implements IWorkbooks.Add
            Dim book As New XLWorkbook()
            book.AddWorksheet("Sheet1")
            Return New Workbook(book, _culture)
        End Function

    End Class

    Friend Class Workbook
        Implements IWorkbook, IWorksheets

        Private ReadOnly _book As XLWorkbook
        Private ReadOnly _culture As Globalization.CultureInfo

        Public Sub New(ByVal book As XLWorkbook, ByVal culture As Globalization.CultureInfo)
            _book = book
            _culture = culture
        End Sub

        Public ReadOnly Property Worksheets As IWorksheets Implements IWorkbook.Worksheets
            Get
                Return Me
            End Get
        End Property

        Public ReadOnly Property Item(ByVal index As Integer) As IWorksheet Implements IWorksheets.Item
            Get
                Return New Worksheet(_book.Worksheet(index + 1), _culture)
            End Get
        End Property

        Public ReadOnly Property Item(ByVal name As String) As IWorksheet Implements IWorksheets.Item
            Get
                ' A name that no sheet has makes ClosedXML throw here, whereas SpreadsheetGear's
                ' lookup by name gives null.
                Return New Worksheet(_book.Worksheet(name), _culture)
            End Get
        End Property

        ''' <summary>Both formats the program names are .xlsx; the file is written whatever its extension.</summary>
        Public Sub SaveAs(ByVal filename As String, ByVal format As FileFormat) Implements IWorkbook.SaveAs
            Using stream As IO.Stream = IO.File.Create(Factory.LocalPath(filename))
                _book.SaveAs(stream)
            End Using
        End Sub

    End Class

    Friend Class Worksheet
        Implements IWorksheet

        Private ReadOnly _sheet As IXLWorksheet
        Private ReadOnly _culture As Globalization.CultureInfo

        Public Sub New(ByVal sheet As IXLWorksheet, ByVal culture As Globalization.CultureInfo)
            _sheet = sheet
            _culture = culture
        End Sub

        Public ReadOnly Property Cells As IRange Implements IWorksheet.Cells
            Get
                Return New Range(_sheet, Nothing, _culture)
            End Get
        End Property

        Public Property Name As String Implements IWorksheet.Name
            Get
                Return _sheet.Name
            End Get
            Set(ByVal value As String)
                _sheet.Name = value
            End Set
        End Property

        Public Property Visible As SheetVisibility Implements IWorksheet.Visible
            Get
                ' A very hidden sheet reads as Hidden and cannot be set in this stub, unlike
                ' SpreadsheetGear, whose SheetVisibility also has VeryHidden.
                Return If(_sheet.Visibility = XLWorksheetVisibility.Visible, SheetVisibility.Visible, SheetVisibility.Hidden)
            End Get
            Set(ByVal value As SheetVisibility)
                _sheet.Visibility = If(value = SheetVisibility.Visible, XLWorksheetVisibility.Visible, XLWorksheetVisibility.Hidden)
            End Set
        End Property

    End Class

End Namespace
