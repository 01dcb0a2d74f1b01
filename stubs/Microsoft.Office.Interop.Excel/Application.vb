' Stand-in for Microsoft.Office.Interop.Excel (the Excel automation interop): an application that opens
' books through ClosedXML. No Excel process exists, so Visible, ScreenUpdating and Quit change nothing
' on screen. Only the members the program calls.

Namespace Microsoft.Office.Interop.Excel

    Public Class Application

        Private ReadOnly _workbooks As New Workbooks()

        Public Property Visible As Boolean

        Public Property ScreenUpdating As Boolean = True

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        ''' <summary>Closes the books this application opened.</summary>
        Public Sub Quit()
            _workbooks.CloseAll()
        End Sub

    End Class

    Public Class ApplicationClass
        Inherits Application
    End Class

    Public Class Workbooks

        Private ReadOnly _books As New List(Of Workbook)

        ''' <summary>Opens the book at path (a "\" in the path is taken as the folder separator).</summary>
        Public Function Open(ByVal Filename As String) As Workbook
            If IO.Path.DirectorySeparatorChar <> "\"c Then
                Filename = Filename.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End If
            Dim book As New Workbook(New XLWorkbook(Filename))
            _books.Add(book)
            Return book
        End Function

        Friend Sub CloseAll()
            For Each book As Workbook In _books
                book.Book.Dispose()
            Next
            _books.Clear()
        End Sub

    End Class

    Public Class Workbook

        Friend ReadOnly Book As XLWorkbook

        Friend Sub New(ByVal book As XLWorkbook)
            Me.Book = book
        End Sub

    End Class

End Namespace
