' Loads four tables from SBR018Service, shows three of them in the spread grids spd01 to spd03,
' and saves all three grids back in one transaction. On load, SetData picks Insert mode when the
' header table comes back empty and Update mode otherwise, and imports each non-empty table into
' its grid through a named mapping. The row buttons export a grid to a DataTable, drop the
' selected row and import the table again. btnAdd_Click merges the three exported tables into one,
' passes it with the form's Transaction to deleteInsertLoop, commits, and then calls SetData again
' so the grids show what was stored.
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms

Partial Public Class SBR018
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' Menu items 29 to 49 are declared here; OnLoad enables them together with items 1 to 28.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem29 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem32 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem33 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem34 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem35 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem36 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem37 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem38 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem39 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem40 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem41 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem42 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem43 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem44 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem45 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem46 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem47 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem48 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem49 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents btnPrint As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents FxLabel2 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents FxLabel1 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents lbl05 As NC.Fx.Windows.Forms.FxLabel
    Friend WithEvents btnxls As NC.Fx.Windows.Forms.FxButton
    Friend WithEvents btnxlsIN As NC.Fx.Windows.Forms.FxButton

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Releases the designer container only when disposing is true, then lets the base form release
    ''' the rest.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public Sub New()

        ' Created before InitializeComponent and kept for the form's lifetime, so every save in
        ' btnAdd_Click reuses this one transaction object.
        Transaction = New FxTransaction()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        Me.Text = "新記録の編集"
        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBR018

        ' Fills the grids and sets CrudMode before the context menus are configured below.
        Me.SetData()

        ' Each of the three context menus is passed its own letter code.
        NCCommonLib.NCCommon.SetRightClickMenuEnabled(Me.ContextMenuStrip1, "G")
        NCCommonLib.NCCommon.SetRightClickMenuEnabled(Me.ContextMenuStrip2, "P")
        NCCommonLib.NCCommon.SetRightClickMenuEnabled(Me.ContextMenuStrip3, "B")

        ' All 49 items are then enabled unconditionally, whatever the mode or the loaded data.
        Me.ToolStripMenuItem1.Enabled = True
        Me.ToolStripMenuItem2.Enabled = True
        Me.ToolStripMenuItem3.Enabled = True
        Me.ToolStripMenuItem4.Enabled = True
        Me.ToolStripMenuItem5.Enabled = True
        Me.ToolStripMenuItem6.Enabled = True
        Me.ToolStripMenuItem7.Enabled = True
        Me.ToolStripMenuItem8.Enabled = True
        Me.ToolStripMenuItem9.Enabled = True
        Me.ToolStripMenuItem10.Enabled = True
        Me.ToolStripMenuItem11.Enabled = True
        Me.ToolStripMenuItem12.Enabled = True
        Me.ToolStripMenuItem13.Enabled = True
        Me.ToolStripMenuItem14.Enabled = True
        Me.ToolStripMenuItem15.Enabled = True
        Me.ToolStripMenuItem16.Enabled = True
        Me.ToolStripMenuItem17.Enabled = True
        Me.ToolStripMenuItem18.Enabled = True
        Me.ToolStripMenuItem19.Enabled = True
        Me.ToolStripMenuItem20.Enabled = True
        Me.ToolStripMenuItem21.Enabled = True
        Me.ToolStripMenuItem22.Enabled = True
        Me.ToolStripMenuItem23.Enabled = True
        Me.ToolStripMenuItem24.Enabled = True
        Me.ToolStripMenuItem25.Enabled = True
        Me.ToolStripMenuItem26.Enabled = True
        Me.ToolStripMenuItem27.Enabled = True
        Me.ToolStripMenuItem28.Enabled = True
        Me.ToolStripMenuItem29.Enabled = True
        Me.ToolStripMenuItem30.Enabled = True
        Me.ToolStripMenuItem31.Enabled = True
        Me.ToolStripMenuItem32.Enabled = True
        Me.ToolStripMenuItem33.Enabled = True
        Me.ToolStripMenuItem34.Enabled = True
        Me.ToolStripMenuItem35.Enabled = True
        Me.ToolStripMenuItem36.Enabled = True
        Me.ToolStripMenuItem37.Enabled = True
        Me.ToolStripMenuItem38.Enabled = True
        Me.ToolStripMenuItem39.Enabled = True
        Me.ToolStripMenuItem40.Enabled = True
        Me.ToolStripMenuItem41.Enabled = True
        Me.ToolStripMenuItem42.Enabled = True
        Me.ToolStripMenuItem43.Enabled = True
        Me.ToolStripMenuItem44.Enabled = True
        Me.ToolStripMenuItem45.Enabled = True
        Me.ToolStripMenuItem46.Enabled = True
        Me.ToolStripMenuItem47.Enabled = True
        Me.ToolStripMenuItem48.Enabled = True
        Me.ToolStripMenuItem49.Enabled = True
    End Sub

#Region "Data Setting"

    ''' <summary>
    ''' Turns off redraw on all three grids while loading and turns it back on at the end. Example:
    ''' the header returns one row and dt02 returns none, so the mode becomes Update and only spd01
    ''' and spd03 are imported. A grid whose table is empty or Nothing gets no Import call, so it
    ''' keeps its current rows.
    ''' </summary>
    Private Sub SetData()

        Me.spd01.AutoRedraw = False
        Me.spd02.AutoRedraw = False
        Me.spd03.AutoRedraw = False

        Dim dtHeader, dt01, dt02, dt03 As New DataTable

        Using biz As New SBR018Service

            ' The overload with no argument gives the header table; the arguments 1, 2 and 3 give
            ' the data for spd01, spd02 and spd03.
            dtHeader = biz.GetNewRecord()
            dt01 = biz.GetNewRecord(1)
            dt02 = biz.GetNewRecord(2)
            dt03 = biz.GetNewRecord(3)

        End Using

        ' Insert is the default and becomes Update only when the header table has rows;
        ' btnAdd_Click reads this mode for its empty-data check.
        CrudMode = FxForm.CrudModeArgs.Insert

        '新記録データがあれば、
        If Not dtHeader Is Nothing AndAlso dtHeader.Rows.Count > 0 Then

            Me.CrudMode = FxForm.CrudModeArgs.Update

            If Not dt01 Is Nothing AndAlso dt01.Rows.Count > 0 Then

                ' spd01 uses the mapping "NewRecordGame", while spd02 and spd03 use "NewRecord";
                ' the row buttons and btnAdd_Click must use the same names.
                Me.spd01.MappingProvider("NewRecordGame").Import(dt01)

            End If

            If Not dt02 Is Nothing AndAlso dt02.Rows.Count > 0 Then

                Me.spd02.MappingProvider("NewRecord").Import(dt02)

            End If

            If Not dt03 Is Nothing AndAlso dt03.Rows.Count > 0 Then

                Me.spd03.MappingProvider("NewRecord").Import(dt03)

            End If

        End If

        Me.spd01.AutoRedraw = True
        Me.spd02.AutoRedraw = True
        Me.spd03.AutoRedraw = True

    End Sub

#End Region

    ''' <summary>
    ''' Stores the record index before the removal, because the grid is re-imported afterwards. The
    ''' +1 matches the -1 in RowRemoveButton_Click. For example, record index 2 selects grid row 3,
    ''' which now holds the record after the removed one.
    ''' </summary>
    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click

        Dim intSelectedIndex As Integer = Me.spd01.SelectedRecordIndex

        Me.RowRemoveButton_Click(Me.spd01)

        If intSelectedIndex <> -1 Then

            Me.spd01.Select(intSelectedIndex + 1, 1)

        End If

    End Sub

    ''' <summary>
    ''' Same as btn01_Click, but for spd02 with the "NewRecord" mapping.
    ''' </summary>
    Private Sub btn02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click

        Dim intSelectedIndex As Integer = Me.spd02.SelectedRecordIndex

        Me.RowRemoveButton_Click(Me.spd02, "NewRecord")

        If intSelectedIndex <> -1 Then

            Me.spd02.Select(intSelectedIndex + 1, 1)

        End If

    End Sub

    ''' <summary>
    ''' Same as btn01_Click, but for spd03 with the "NewRecord" mapping.
    ''' </summary>
    Private Sub btn03_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn03.Click

        Dim intSelectedIndex As Integer = Me.spd03.SelectedRecordIndex

        Me.RowRemoveButton_Click(Me.spd03, "NewRecord")

        If intSelectedIndex <> -1 Then

            Me.spd03.Select(intSelectedIndex + 1, 1)

        End If

    End Sub

    ''' <summary>
    ''' The optional mapping name defaults to spd01's mapping, so only spd02 and spd03 calls have to
    ''' pass "NewRecord". Returns without any change when no row is selected.
    ''' </summary>
    Private Sub RowRemoveButton_Click(ByVal spd As FxSpread.FxSpread, Optional ByVal mappingName As String = "NewRecordGame")

        If spd.Rows.SelectedIndex = -1 Then
            Return
        End If

        spd.AutoRedraw = False

        Dim dt As DataTable = New DataTable()
        dt = spd.MappingProvider(mappingName).ExportDataTable()

        ' Converts the grid row index into a table position; for example, grid row 3 removes table
        ' row 2.
        dt.Rows.RemoveAt(spd.Rows.SelectedIndex - 1)

        ' Re-importing the whole table rebuilds the grid without the removed row.
        spd.MappingProvider(mappingName).Import(dt)
        spd.AutoRedraw = True

    End Sub

    ''' <summary>
    ''' Runs the checks in this order: the empty-data warning, Verifing, then user confirmation. The
    ''' save only starts after all three pass.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click

        Dim dtParam01, dtParam02, dtParam03 As New DataTable

        dtParam01 = Me.spd01.MappingProvider("NewRecordGame").ExportDataTable()
        dtParam02 = Me.spd02.MappingProvider("NewRecord").ExportDataTable()
        dtParam03 = Me.spd03.MappingProvider("NewRecord").ExportDataTable()

        '登録モードの時、新記録データはない場合、警告メッセージを出力する
        If CrudMode = FxForm.CrudModeArgs.Insert _
            AndAlso (dtParam01 Is Nothing OrElse dtParam01.Rows.Count = 0) _
            AndAlso (dtParam02 Is Nothing OrElse dtParam02.Rows.Count = 0) _
            AndAlso (dtParam03 Is Nothing OrElse dtParam03.Rows.Count = 0) Then

            ' The warning appears only in Insert mode when all three grids are empty. In Update
            ' mode, a save with empty grids still goes ahead.
            Me.MessageProvider("E9101", New String() {"更新データがありません"}).Show()

            Exit Sub

        End If

        If Me.Verifing = False Then
            Exit Sub
        End If

        ' Cancel on the confirmation dialog stops the save; any other answer continues.
        If Me.MessageProvider("Q0002", New String() {}).Show() = Windows.Forms.DialogResult.Cancel Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()

        Try

            ' DataTable.Merge appends the rows of the second and third grids to the first table,
            ' so the service receives all records in one table.
            dtParam01.Merge(dtParam02)
            dtParam01.Merge(dtParam03)

            If Not Transaction Is Nothing Then
                Transaction.BeginTransaction()
            End If

            Using biz As New SBR018Service

                ' The delete-and-insert work runs under the shared Transaction started just above.
                biz.deleteInsertLoop(dtParam01, Transaction)

            End Using

            Me.Cursor = Cursors.Default
            ' The success message is shown before Commit is called.
            Me.MessageProvider("I0001", New String() {}).Show()

            Transaction.Commit()

            ' Reloads from the service so the grids show the stored rows, and the mode becomes
            ' Update when the header now has rows.
            Me.SetData()

            ' Leaving here means the Rollback below runs only when the Catch block has handled an
            ' exception.
            Exit Sub

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' Shows the exception text in the error message, then execution falls through to the
            ' rollback.
            Me.MessageProvider("E9012", New String() {ex.Message}).Show()


        End Try

        If Not Transaction Is Nothing Then
            Transaction.Rollback()
        End If

    End Sub

End Class
