' Stand-in for the in-house library's Excel helpers: writes a table to an .xlsx book and reads one back,
' handed on to ClosedXML. The sheet is named after the table; row 1 holds the column names.

Namespace NCCommonLib

    Partial Public NotInheritable Class NCCommon

        ''' <summary>
        ''' Writes <paramref name="dt"/> to the book <paramref name="path"/> (replaced if it exists) on one
        ''' sheet named <paramref name="tableName"/>: the column names in row 1, a row of the table per sheet
        ''' row below. Numbers, dates and booleans are written as such, everything else as text. If the book
        ''' can't be written the exception goes to the caller and <paramref name="msg"/> names the file.
        ''' </summary>
        Public Shared Sub ExcelExport(ByVal dt As DataTable, ByVal path As String, ByVal tableName As String, ByRef msg As String)
            path = ExcelPath(path)
            Using book As New XLWorkbook()
                Dim sheet As IXLWorksheet = book.AddWorksheet(tableName)
                For c As Integer = 0 To dt.Columns.Count - 1
                    sheet.Cell(1, c + 1).Value = dt.Columns(c).ColumnName
                Next
                For r As Integer = 0 To dt.Rows.Count - 1
                    For c As Integer = 0 To dt.Columns.Count - 1
                        Dim value As Object = dt.Rows(r)(c)
                        Dim cell As IXLCell = sheet.Cell(r + 2, c + 1)
                        If value Is DBNull.Value OrElse value Is Nothing Then
                            Continue For
                        End If
                        Select Case Type.GetTypeCode(value.GetType())
                            Case TypeCode.Byte, TypeCode.SByte, TypeCode.Int16, TypeCode.UInt16, TypeCode.Int32, TypeCode.UInt32,
                                 TypeCode.Int64, TypeCode.UInt64, TypeCode.Single, TypeCode.Double, TypeCode.Decimal
                                cell.Value = Convert.ToDouble(value)
                            Case TypeCode.DateTime
                                cell.Value = CDate(value)
                            Case TypeCode.Boolean
                                cell.Value = CBool(value)
                            Case Else
                                cell.Value = value.ToString()
                        End Select
                    Next
                Next
                Try
                    Using stream As IO.Stream = IO.File.Create(path)
                        book.SaveAs(stream)
                    End Using
                Catch
                    msg = path
                    Throw
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Reads the sheet <paramref name="tableName"/> of the book <paramref name="path"/> into a new
        ''' <paramref name="dt"/>: one text column per heading in row 1, one row per sheet row below that
        ''' holds a value (empty cells give DBNull, wholly empty rows are left out). A missing book or sheet,
        ''' or headings that can't be columns, leave <paramref name="msg"/> saying so.
        ''' </summary>
        Public Shared Sub ExcelImportEX(ByVal path As String, ByVal tableName As String, ByRef dt As DataTable, ByRef msg As String)
            dt = New DataTable(tableName)
            Try
                Using book As New XLWorkbook(ExcelPath(path))
                    Dim sheet As IXLWorksheet = Nothing
                    If Not book.TryGetWorksheet(tableName, sheet) Then
                        msg = "シート「" & tableName & "」がありません。"
                        Return
                    End If
                    Dim lastHeading As IXLCell = sheet.Row(1).LastCellUsed()
                    If lastHeading Is Nothing Then
                        msg = "シート「" & tableName & "」の1行目に項目名がありません。"
                        Return
                    End If
                    Dim columnCount As Integer = lastHeading.Address.ColumnNumber
                    For c As Integer = 1 To columnCount
                        dt.Columns.Add(CellText(sheet.Cell(1, c)), GetType(String))
                    Next
                    Dim lastRow As Integer = sheet.LastRowUsed().RowNumber()
                    For r As Integer = 2 To lastRow
                        Dim row As DataRow = dt.NewRow()
                        Dim hasValue As Boolean = False
                        For c As Integer = 1 To columnCount
                            Dim text As String = CellText(sheet.Cell(r, c))
                            If text.Length <> 0 Then
                                row(c - 1) = text
                                hasValue = True
                            End If
                        Next
                        If hasValue Then
                            dt.Rows.Add(row)
                        End If
                    Next
                End Using
            Catch ex As Exception
                msg = ex.Message
            End Try
        End Sub

        ''' <summary>A cell's value as text: numbers in full, dates and times as the cell shows them.</summary>
        Private Shared Function CellText(ByVal cell As IXLCell) As String
            Dim value As XLCellValue = cell.Value
            If value.IsBlank Then
                Return String.Empty
            ElseIf value.IsNumber Then
                Return value.GetNumber().ToString()
            ElseIf value.IsBoolean Then
                Return value.GetBoolean().ToString()
            ElseIf value.IsDateTime OrElse value.IsTimeSpan Then
                Return cell.GetFormattedString()
            End If
            Return value.ToString()
        End Function

        ''' <summary>The path with "\" taken as the folder separator.</summary>
        Private Shared Function ExcelPath(ByVal path As String) As String
            If IO.Path.DirectorySeparatorChar <> "\"c Then
                Return path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End If
            Return path
        End Function

    End Class

End Namespace
