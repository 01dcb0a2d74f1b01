' Edits each player's cumulative-record number (通算成績番号). Rows are loaded from SBE010Service into
' the spd01 grid through the TotalRecord mapping. The grid can be re-sorted by team, player name
' or number, and its column-1 tick can be set or cleared on every row at once. On save, each grid
' row is matched against a fresh database read by tournament, team, shirt number and player name.
' Matched rows are updated, then ticked matched rows are deleted, all inside the one shared
' transaction. After a commit the grid is reloaded from the database.
Imports System.Data.OleDb

Imports NCCommonLib
Imports NCCommonLib.AppSettings

Public Class SBE010
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' This single transaction object serves every save; btnAdd_Click begins it and ends it there
    ''' with Commit or Rollback.
    ''' </summary>
    Private Transaction As New NC.Fx.Data.FxTransaction
    ''' <summary>
    ''' Fills the grid with the same database read that spd01_reset uses.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        '初期処理
        Me._helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBE010

        Me.Text = "通算成績番号の編集"

        Dim ds As New DataTable
        Using dbAccess As New SBE010Service
            'グリッドビューの設定
            ds = dbAccess.GetnTotalRecord
        End Using

        spd01.MappingProvider("TotalRecord").Import(ds)

        Me.FxLabel3.Visible = True

    End Sub

    ''' <summary>
    ''' Runs two passes in order: every matched row is updated first, then ticked matched rows are
    ''' deleted. A row that is both edited and ticked is therefore updated before it is removed.
    ''' </summary>
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        spd01.ClearError()
        If Me.MessageProvider("Q0002").Show() = DialogResult.Cancel Then
            Exit Sub
        End If
        Me.Cursor = Cursors.WaitCursor

        Dim ds As New DataTable
        ds = spd01.MappingProvider("TotalRecord").ExportDataTable()


        ' Stored rows are re-read at save time and paired with grid rows by key values, not by
        ' position, so sorting the grid does not change which record is written.
        Dim DB_ds As New DataTable
        Using dbAccess As New SBE010Service
            DB_ds = dbAccess.GetnTotalRecord
        End Using
        If Me.Transaction IsNot Nothing Then
            Me.Transaction.BeginTransaction()
        End If

        Dim i, j, k As Integer

        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Me.Refresh()


        Dim NO As String
        NO = String.Empty

        Try
            For i = 0 To ds.Rows.Count - 1
                For j = 0 To DB_ds.Rows.Count - 1
                    If ds.Rows(i).Item("大会名").ToString = DB_ds.Rows(j).Item("大会名").ToString AndAlso _
                        ds.Rows(i).Item("チーム名").ToString = DB_ds.Rows(j).Item("チーム名").ToString AndAlso _
                        ds.Rows(i).Item("背番号").ToString = DB_ds.Rows(j).Item("背番号").ToString AndAlso _
                        ds.Rows(i).Item("選手名").ToString = DB_ds.Rows(j).Item("選手名").ToString Then
                        Using dbAccess As New SBE010Service
                            ' An empty number is passed on as the literal two-quote string "''",
                            ' not as an empty string.
                            If String.IsNullOrEmpty(ds.Rows(i).Item("通算成績番号").ToString()) = True Then
                                NO = "''"
                            Else
                                NO = ds.Rows(i).Item("通算成績番号").ToString()
                            End If
                            Dim name As String = String.Empty
                            Dim dt As DataTable
                            ' Since 選手名 is one of the match keys, an empty grid name means the
                            ' stored name is empty too. The name is then looked up by team and
                            ' number and the first row is taken. For example, team "A" and number
                            ' "10" call get_Player_Name("A", "10"), and name stays empty if
                            ' nothing comes back.
                            If String.IsNullOrEmpty(ds.Rows(i).Item("選手名").ToString()) = True Then
                                dt = dbAccess.get_Player_Name(ds.Rows(i).Item("チーム名").ToString(), ds.Rows(i).Item("背番号").ToString())
                                If dt IsNot Nothing Then
                                    If dt.Rows.Count <> 0 Then
                                        name = dt.Rows(0).Item("選手名").ToString()
                                    End If
                                End If
                            End If
                            dbAccess.update(DB_ds.Rows(j), NO, name, Me.Transaction) '通算成績
                            ' History is touched only when a number was entered; in that case NO
                            ' and the raw cell value are the same string.
                            If String.IsNullOrEmpty(ds.Rows(i).Item("通算成績番号").ToString()) = False Then
                                '通算成績番号があった場合は、通算成績履歴も更新
                                dbAccess.Update_Tsusan_seiseki_Rireki(DB_ds.Rows(j), NO, ds.Rows(i).Item("通算成績番号").ToString(), Me.Transaction)  '通算成績履歴
                            End If
                        End Using
                    End If
                Next
            Next
            '選択されたデータを削除
            For k = 0 To ds.Rows.Count - 1
                ' Table row k is read from grid row k+1, the same offset btnAllon_Click uses when
                ' it skips row 0. Only rows whose column-1 value reads "True" are deleted.
                For j = 0 To DB_ds.Rows.Count - 1
                    If ds.Rows(k).Item("大会名").ToString = DB_ds.Rows(j).Item("大会名").ToString AndAlso _
                        ds.Rows(k).Item("チーム名").ToString = DB_ds.Rows(j).Item("チーム名").ToString AndAlso _
                        ds.Rows(k).Item("背番号").ToString = DB_ds.Rows(j).Item("背番号").ToString AndAlso _
                        ds.Rows(k).Item("選手名").ToString = DB_ds.Rows(j).Item("選手名").ToString AndAlso _
                        spd01.Cells(k + 1, 1).Value.ToString = "True" Then


                        If String.IsNullOrEmpty(ds.Rows(k).Item("通算成績番号").ToString()) = True Then
                            NO = "''"
                        Else
                            NO = ds.Rows(k).Item("通算成績番号").ToString()
                        End If
                        Using dbAccess As New SBE010Service
                            dbAccess.Delete_Tsusan_Seiseki(DB_ds.Rows(j), NO, Me.Transaction)
                        End Using
                    End If
                Next
            Next

            Me.Cursor = System.Windows.Forms.Cursors.Default

            ' Committing before the message and the reload means the reloaded grid shows committed
            ' data.
            Me.Transaction.Commit()

            '↓終了メッセージ
            Me.MessageProvider("I0001").Show()
            '↑終了メッセージ

            spd01_reset()

            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' A failure in either pass rolls back both, so neither partial updates nor partial
            ' deletes are kept.
            Me.Cursor = Cursors.Default
            Me.MessageProvider("E9012", ex.Message).Show()
            If Me.Transaction IsNot Nothing Then
                Me.Transaction.Rollback()
            End If
            Me.Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click
        sortStr("チーム名", "ASC")
    End Sub

    Private Sub btn02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn02.Click
        sortStr("チーム名", "DESC")
    End Sub

    Private Sub btn03_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn03.Click
        sortStr("選手名", "ASC")
    End Sub

    Private Sub btn04_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn04.Click
        sortStr("選手名", "DESC")
    End Sub

    Private Sub btn05_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn05.Click
        sortNum("通算成績番号", "ASC")
    End Sub

    Private Sub btn06_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn06.Click
        sortNum("通算成績番号", "DESC")
    End Sub
    ''' <summary>
    ''' Sorts by exporting the grid to a table, applying a DataView sort such as "チーム名 DESC" and
    ''' importing the result. Redraw is off meanwhile so the grid is not repainted row by row.
    ''' </summary>
    Private Sub sortStr(ByVal sortItem As String, ByVal sortKbn As String)
        spd01.AutoRedraw = False
        Dim dt As New DataTable
        dt = spd01.MappingProvider("TotalRecord").ExportDataTable
        Dim dv1 As DataView = dt.DefaultView
        dv1.Sort = sortItem & " " & sortKbn
        dt = dv1.ToTable
        spd01.MappingProvider("TotalRecord").Import(dt)
        spd01.AutoRedraw = True
    End Sub
    Private Sub sortNum(ByVal sortItem As String, ByVal sortKbn As String)
        spd01.AutoRedraw = False
        Dim dt As New DataTable
        dt = spd01.MappingProvider("TotalRecord").ExportDataTable

        ' Adds a computed Decimal column in which an empty number becomes 9999999999, and the view
        ' sorts on that column. For example, "3", "" and "12" ascending give 3, 12, then the empty
        ' one. A plain string sort would put "12" before "3".
        dt.Columns.Add(sortItem & "_NUM", Type.GetType("System.Decimal"), "IIf(LEN(" & sortItem & ") = 0, 9999999999, " & sortItem & ")")
        Dim dv1 As DataView = dt.DefaultView
        dv1.Sort = sortItem & "_NUM " & sortKbn
        dt = dv1.ToTable
        spd01.MappingProvider("TotalRecord").Import(dt)
        spd01.AutoRedraw = True
    End Sub
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub SBE006B_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Hands only btnAdd and btnClose to the shared function-key helper and leaves every other
        ' slot Nothing.
        NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnAdd, Nothing, btnClose)
    End Sub

    Private Sub btnAllon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllon.Click
        spd01.AutoRedraw = False
        ' Starts at row 1, leaving row 0 untouched, and writes "1" into column 1 of each row.
        For i As Integer = 1 To spd01.Rows.Count - 1
            spd01.Cells(i, 1).Value = "1"
        Next
        spd01.AutoRedraw = True

    End Sub

    Private Sub btnAlloff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAlloff.Click
        spd01.AutoRedraw = False
        ' Uses the same row range as btnAllon_Click but writes "0".
        For i As Integer = 1 To spd01.Rows.Count - 1
            spd01.Cells(i, 1).Value = "0"
        Next
        spd01.AutoRedraw = True
    End Sub
    ''' <summary>
    ''' Reloads after a save. Clear runs before Import so earlier rows and ticks are discarded.
    ''' </summary>
    Private Sub spd01_reset()
        spd01.AutoRedraw = False
        Dim ds As New DataTable
        Using dbAccess As New SBE010Service
            'グリッドビューの設定
            ds = dbAccess.GetnTotalRecord
        End Using

        spd01.Clear()
        spd01.MappingProvider("TotalRecord").Import(ds)
        spd01.AutoRedraw = True

    End Sub

End Class
