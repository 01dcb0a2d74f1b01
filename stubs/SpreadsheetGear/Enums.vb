' Stand-in for SpreadsheetGear (commercial spreadsheet component): the enumerations the program passes.
Namespace SpreadsheetGear

    Public Enum FileFormat
        OpenXMLWorkbook
        Excel12
    End Enum

    Public Enum SheetVisibility
        Visible
        Hidden
    End Enum

    Public Enum HAlign
        General
        Left
        Center
        CenterAcrossSelection
    End Enum

    Public Enum BordersIndex
        EdgeLeft
        EdgeTop
        EdgeBottom
    End Enum

    Public Enum LineStyle
        Continuous
        [Double]
    End Enum

    Public Enum BorderWeight
        Hairline
        Thin
        Medium
    End Enum

End Namespace
