' Adds a record to a spread grid and redraws it: AddRow exports the grid's "NewRecord" data,
' appends the new row, sorts by 項目ID and numeric 試合番号 descending, re-imports it, highlights rows
' flagged editable and selects a matching row. btnPrint_Click runs a report print under a wait
' cursor.
Imports NCCommonLib
Imports NC.Fx.Configuration
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices

Partial Public Class SBR017
    Inherits NCCommonLib.AbsInputForm

#Region "メソッド"

    Private Sub AddRow(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread _
                       , ByVal kbn As String, ByVal itemId As String, ByVal item As String _
                       , ByVal EditItemFlgCol As Integer)

        ' Painting stays off during the rebuild and comes back on at the end of the method.
        spd.AutoRedraw = False

        '並び順をKDBの通りとする
        '新規追加レコード項目IDと同じ追加レコードの次の行にインサート
        '新規追加レコードをKDBの最終レコードに追加して再度並び替えを行う
        Dim dt As New DataTable
        Dim dr As DataRowCollection
        dt = spd.MappingProvider("NewRecord").ExportDataTable()
        dr = dt.Rows

        ' Values fill the table's columns by position, so their order must match the exported
        ' table.
        dr.Add(New Object() {kbn, itemId, item, "", "", "", "", "", "", "", txt01.Value, "True"})
        ' Empty 試合番号, or text that is not a whole number, becomes 0; the key is numeric so the
        ' sort is numeric: "10", "9" and "" order as 10, 9, 0 under DESC, where text order would
        ' put "9" first.
        dt.Columns.Add("試合番号_NUM", GetType(System.Int32))
        For Each row As DataRow In dt.Rows
            Dim num As Integer = 0
            Integer.TryParse(row("試合番号").ToString, num)
            row("試合番号_NUM") = num
        Next

        Dim dv As DataView = dt.DefaultView
        dv.Sort = "項目ID, 試合番号_NUM DESC"
        ' ToTable copies the rows in the view's sorted order, so the import receives them sorted.
        spd.MappingProvider("NewRecord").[Import](dv.ToTable())

        '編集可能項目列を設定
        For i As Integer = 0 To spd.Rows.Count - 2
            ' Data rows start at spread row 1, so index i maps to row i+1; with 4 rows, i runs 0–2
            ' and covers rows 1–3.
            If spd.Cells(i + 1, EditItemFlgCol).Value.ToString = "True" Then
                For j As Integer = 2 To spd.Columns.Count - 1
                    spd.Cells(i + 1, j).Edit = True
                    spd.Cells(i + 1, j).BackColor = Color.LemonChiffon
                Next
            End If
        Next

        '設定用項目IDで逆に検索して一番初めに合致する行を取得
        Dim RowIndex As Integer = 0
        ' Scanning upward finds the bottom-most row whose column 1 equals item; if none matches,
        ' RowIndex stays 0.
        For i As Integer = spd.Rows.Count - 2 To 0 Step -1
            If spd.Cells(i + 1, 1).Value.ToString = item Then
                RowIndex = i + 1
                Exit For
            End If
        Next

        spd.Select(RowIndex, 2)
        spd.Focus()

        spd.AutoRedraw = True
    End Sub

#End Region

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Me.Cursor = Cursors.WaitCursor
        Using rep As New SBR016Service
            ' Using disposes the service once printing returns.
            rep.PrintReport_Konkai()
        End Using
        Me.Cursor = Cursors.Default
    End Sub

End Class
