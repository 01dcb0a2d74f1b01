' Stand-in for the in-house library's report preview (the report renderer is a plain stand-in, so nothing is drawn):
' the window shows the report's name, its paper orientation, its formula fields and each data table it holds in a
' grid, so a person can read what the report would print, and exports those tables to a CSV file named after
' _pdfFileName.
Namespace NCCommonLib

    Public Class AbsReportPreview
        Inherits Form

        ''' <summary>The report to show.</summary>
        Public _cr As CrystalDecisions.CrystalReports.Engine.ReportClass
        ''' <summary>The default name of the exported file.</summary>
        Public _pdfFileName As String

        ''' <summary>
        ''' Set only by tests: when set, ShowDialog lays the window out and hands it to this action instead of
        ''' showing it modally.
        ''' </summary>
        Public Shared ShowHook As Action(Of AbsReportPreview)

        Private ReadOnly lblReport As New Label
        Private ReadOnly grdFormula As New DataGridView
        Private ReadOnly tabTables As New TabControl
        Private WithEvents btnExport As New Button
        Private WithEvents btnClose As New Button

        Public Sub New()
            Me.Size = New Size(1000, 700)
            Me.StartPosition = FormStartPosition.CenterParent

            lblReport.Dock = DockStyle.Top
            lblReport.Height = 24
            lblReport.TextAlign = ContentAlignment.MiddleLeft

            grdFormula.Dock = DockStyle.Top
            grdFormula.Height = 96
            grdFormula.ReadOnly = True
            grdFormula.AllowUserToAddRows = False
            grdFormula.RowHeadersVisible = False
            grdFormula.AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill
            grdFormula.Columns.Add("項目", "数式フィールド")
            grdFormula.Columns.Add("値", "値")

            tabTables.Dock = DockStyle.Fill

            Dim pnlButtons As New FlowLayoutPanel
            pnlButtons.Dock = DockStyle.Bottom
            pnlButtons.Height = 36
            pnlButtons.FlowDirection = FlowDirection.RightToLeft
            btnClose.Text = "閉じる"
            btnClose.Width = 100
            btnExport.Text = "CSV出力"
            btnExport.Width = 100
            pnlButtons.Controls.Add(btnClose)
            pnlButtons.Controls.Add(btnExport)

            Me.Controls.Add(tabTables)
            Me.Controls.Add(grdFormula)
            Me.Controls.Add(lblReport)
            Me.Controls.Add(pnlButtons)
            Me.CancelButton = btnClose
        End Sub

        ''' <summary>Lays the report out and shows the window modally.</summary>
        Public Shadows Function ShowDialog() As DialogResult
            ShowReport()
            If ShowHook IsNot Nothing Then
                ShowHook(Me)
                Return DialogResult.OK
            End If
            Return MyBase.ShowDialog()
        End Function

        ''' <summary>The tables shown: those holding rows, or every table when none holds any.</summary>
        Public Function ShownTables() As List(Of DataTable)
            Dim all As DataTable() = _cr.Tables
            Dim filled As New List(Of DataTable)
            For Each dt As DataTable In all
                If dt.Rows.Count > 0 Then filled.Add(dt)
            Next
            If filled.Count = 0 Then filled.AddRange(all)
            Return filled
        End Function

        Private Sub ShowReport()
            lblReport.Text = String.Format("帳票: {0}    用紙の向き: {1}", _cr.Name, _cr.PrintOptions.PaperOrientation)
            grdFormula.Rows.Clear()
            For Each field As KeyValuePair(Of String, String) In _cr.FormulaFields
                grdFormula.Rows.Add(field.Key, field.Value)
            Next
            tabTables.TabPages.Clear()
            For Each dt As DataTable In ShownTables()
                Dim page As New TabPage(String.Format("{0} ({1}件)", dt.TableName, dt.Rows.Count))
                Dim grid As New DataGridView
                grid.Dock = DockStyle.Fill
                grid.ReadOnly = True
                grid.AllowUserToAddRows = False
                grid.AllowUserToDeleteRows = False
                grid.DataSource = dt
                page.Controls.Add(grid)
                tabTables.TabPages.Add(page)
            Next
        End Sub

        Private Sub btnExport_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExport.Click
            Using sfd As New SaveFileDialog
                sfd.Filter = "CSV (*.csv)|*.csv"
                sfd.FileName = _pdfFileName & ".csv"
                If sfd.ShowDialog(Me) <> DialogResult.OK Then Return
                WriteCsv(sfd.FileName)
            End Using
        End Sub

        ''' <summary>Writes the formula fields and each shown table (name, header, rows) to a UTF-8 CSV file.</summary>
        Private Sub WriteCsv(ByVal path As String)
            Using w As New System.IO.StreamWriter(path, False, New System.Text.UTF8Encoding(True))
                w.WriteLine(CsvLine({_cr.Name}))
                For Each field As KeyValuePair(Of String, String) In _cr.FormulaFields
                    w.WriteLine(CsvLine({field.Key, field.Value}))
                Next
                For Each dt As DataTable In ShownTables()
                    w.WriteLine()
                    w.WriteLine(CsvLine({dt.TableName}))
                    Dim names As New List(Of Object)
                    For Each col As DataColumn In dt.Columns
                        names.Add(col.ColumnName)
                    Next
                    w.WriteLine(CsvLine(names.ToArray()))
                    For Each row As DataRow In dt.Rows
                        w.WriteLine(CsvLine(row.ItemArray))
                    Next
                Next
            End Using
        End Sub

        Private Shared Function CsvLine(ByVal values As Object()) As String
            Dim cells As New List(Of String)
            For Each v As Object In values
                Dim s As String = If(v Is Nothing OrElse v Is DBNull.Value, "", v.ToString())
                If s.IndexOfAny({","c, """"c, ControlChars.Cr, ControlChars.Lf}) >= 0 Then
                    s = """" & s.Replace("""", """""") & """"
                End If
                cells.Add(s)
            Next
            Return String.Join(",", cells)
        End Function

        Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
            Me.Close()
        End Sub

    End Class

End Namespace
