' Loads spreadsheet data into database tables. The Friend methods each open their own Dao_Import,
' mostly on a caller-supplied FxTransaction. They either clear a table or the rows matching the
' incoming keys and then insert the DataTable, or they simply append. The delete and the insert
' run on the same transaction, so the caller's commit or rollback decides whether both take
' effect. The shared XLSToDataTable reads one worksheet through the Jet OLE DB provider into a
' caller-typed DataTable. FormatDate and IsNumeric support it when it converts date columns.
Imports SpreadsheetGear
Imports SpreadsheetGear.Data
Imports SpreadsheetGear.Windows.Forms
Imports NC_Common_Library.CommonLib.Utility
Imports NC_Common_Library.CommonLib.Common
Imports NC_Common_Library.CommonLib.CharHan
Imports NC_Common_Library.CommonLib.AppConfig
Imports NC_Common_Library.CommonLib.FileCtrl
Imports Microsoft.Office.Interop
Imports System.Data
Imports NC.Fx.Data

''' <summary>
''' Each method disposes its Dao_Import through Using, so nothing is held between calls except the
''' transaction the caller owns.
''' </summary>
Public Class Excel_Import_ExportService

    Inherits FxDao

    '   ※※※※※※※※※※※※※※※※  """"""""" DELEET INSERT """"""""" ※※※※※※※※※※※※※※※※

    '会場
    Friend Sub deleteInsert(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        ' The Delete is passed an empty condition before InsertTbl; a null or empty source skips
        ' both steps, so existing rows survive an import that produced nothing.
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                dd.Delete(tblNM, "")
                dd.InsertTbl(tblNM, dt)
            End If
        End Using


    End Sub

    '選手
    Friend Sub deleteInsert_player(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Each row's チーム番号 text goes through Int32.Parse, so a blank or non-numeric
                    ' value throws before the insert is reached. Duplicate numbers just repeat a
                    ' delete: rows for teams 3, 3 and 5 issue three deletes, then all three rows
                    ' are inserted.
                    dd.Delete_Player(tblNM, "チーム番号 = " & Int32.Parse(dt.Rows(i)("チーム番号").ToString))
                Next

                dd.InsertTbl_player(tblNM, dt)
            End If
        End Using

    End Sub

    Friend Function Get_player_Groupby_TeamNo_And_BackNO(ByVal txtTeamNo As Integer, ByVal tran As FxTransaction) As DataTable
        Dim dt As New DataTable
        Using gp As New Dao_Import(tran)
            ' The empty DataTable created above is discarded and replaced by whatever the grouping
            ' query returns for that team number.
            dt = gp.FillAll_Player_Groupby_TeamNo_And_BackNO(txtTeamNo)
        End Using
        Return dt
    End Function
    Friend Sub Distinct_Insert_player(ByVal txtTeamNo As Integer, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)

            ' There is no null or empty check here, unlike deleteInsert_player: every 選手 row for
            ' the team is removed even if dt has no rows.
            dd.Delete("選手", "チーム番号 =" & txtTeamNo)
            dd.player_grouping_insert(dt)
        End Using
    End Sub


    Friend Function Get_Team_Groupby_TeamNo(ByVal tran As FxTransaction) As DataTable
        Dim dt As New DataTable
        Using gp As New Dao_Import(tran)
            ' Runs on the caller's transaction, so it sees rows inserted earlier in that same
            ' transaction.
            dt = gp.FillAll_Team_Groupby_TeamNo()
        End Using
        Return dt
    End Function

    Friend Sub Distinct_Insert_Team(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)

            ' This clears all of チーム unconditionally before the grouped rows are inserted.
            dd.Delete("チーム", "")
            dd.Team_grouping_insert(dt)

        End Using

    End Sub

    Friend Sub deleteInsert_nkaisen(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1
                    ' Single quotes are doubled so the value stays inside the SQL literal; a 区分 of
                    ' O'X becomes 'O''X'. Only the 区分 values present in dt are cleared before the
                    ' insert.
                    dd.Delete_nkaisen(tblNM, "区分 = '" & dt.Rows(i)("区分").ToString.Replace("'", "''") & "'")
                Next
                dd.InsertTbl_nkaisen(tblNM, dt)
            End If
        End Using

    End Sub

    '審判記録員
    Friend Sub deleteInsert_shinpan_kirokuin(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1

                    ' The same unconditional Delete runs once per source row; every pass targets
                    ' the same whole table, so it is empty before InsertTbl_shinpan_kirokuin runs.
                    dd.Delete(tblNM, "")
                Next

                dd.InsertTbl_shinpan_kirokuin(tblNM, dt)
            End If
        End Using

    End Sub

    ''' <summary>
    ''' This is the append variant: rows are inserted without any delete, so existing 審判記録員 data is
    ''' kept.
    ''' </summary>
    Friend Sub add_shinpan_kirokuin(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then


                dd.InsertTbl_shinpan_kirokuin(tblNM, dt)
            End If
        End Using

    End Sub


    Friend Sub deleteInsert_team(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1

                    ' As in the 審判記録員 variant, the whole table is cleared once per row before the
                    ' team insert.
                    dd.Delete(tblNM, "")
                Next

                dd.InsertTbl_team(tblNM, dt)
            End If
        End Using

    End Sub

    ''' <summary>
    ''' Appends team rows without clearing, for imports that add to existing data.
    ''' </summary>
    Friend Sub add_team(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then


                dd.InsertTbl_team(tblNM, dt)
            End If
        End Using

    End Sub

    Friend Function check_team(ByVal teanmcd As Integer, ByVal teamNM As String) As DataTable
        Dim dt As DataTable
        ' The lookups use the parameterless Dao_Import constructor rather than taking a
        ' transaction like the write methods.
        Using dd As New Dao_Import()
            dt = dd.check_team(teanmcd, teamNM)
        End Using
        Return dt
    End Function

    Friend Function check_player(ByVal teanmcd As Integer, ByVal backNo As String) As DataTable
        Dim dt As DataTable
        Using dd As New Dao_Import()
            dt = dd.check_Player(teanmcd, backNo)
        End Using
        Return dt
    End Function

    Friend Sub deleteInsert_todoufuken(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
                For i As Integer = 0 To dt.Rows.Count - 1

                    ' The whole target table is emptied, repeated per row, before
                    ' InsertTbl_todoufuken.
                    dd.Delete(tblNM, "")
                Next

                dd.InsertTbl_todoufuken(tblNM, dt)
            End If
        End Using

    End Sub

    Friend Sub add_todoufuken(ByVal tblNM As String, ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)
            If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then


                dd.InsertTbl_todoufuken(tblNM, dt)
            End If
        End Using

    End Sub

    Friend Function select_Team() As DataTable
        Dim dt As DataTable
        Using dd As New Dao_Import()
            ' The returned table is passed through untouched; dd is disposed before the caller
            ' uses it.
            dt = dd.Fill_Team_TodoufukenMame_()
        End Using
        Return dt
    End Function

    Friend Sub update_team_Todoufuken(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)

            For i As Integer = 0 To dt.Rows.Count - 1
                ' Rows whose 都道府県 text is empty are skipped; a DBNull value also gives an empty
                ' string, so it is skipped too. dt must not be null, because there is no guard
                ' before Rows is read.
                If dt.Rows(i)("都道府県").ToString.Length <> 0 Then
                    dd.update_team_Todoufuken(dt.Rows(i))
                End If

            Next
        End Using
    End Sub

    Friend Sub Distinct_Insert_KAIJO(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using dd As New Dao_Import(tran)

            ' Fixed to the 会場 table with no empty check, so an empty dt leaves 会場 cleared.
            dd.Delete("会場", "")
            dd.InsertTbl("会場", dt)


        End Using

    End Sub

    '   ※※※※※※※※※※※※※※※※  """"""""" XLSからDataTableへ """"""""" ※※※※※※※※※※※※※※※※


    Public Shared Function XLSToDataTable( _
        ByVal iDataTable As DataTable, _
        ByVal iFileName As String, _
        Optional ByVal iCheckTrue As String = "1", _
        Optional ByVal iSheetName As String = Nothing, _
        Optional ByVal iTextMode As Boolean = False, _
        Optional ByVal iDataTableUse As Boolean = False _
    ) As DataTable

        Dim isVisibleData As Boolean
        Dim i, j As Integer
        Dim readonlyCount As Integer

        '======================================================
        ' DB接続
        '======================================================

        Dim cnString As String = "Provider=Microsoft.Jet.OLEDB.4.0;"
        ' HDR=NO makes the first sheet row data, so columns are matched by position, not by
        ' header. IMEX=1 in text mode asks Jet to read mixed-type columns as text.
        cnString += "Data Source=" & iFileName & ";"
        If iTextMode Then
            cnString += "Extended Properties=""Excel 8.0;HDR=NO;IMEX=1;"""
        Else
            cnString += "Extended Properties=""Excel 8.0;HDR=NO;"""
        End If

        Dim cn As New OleDb.OleDbConnection(cnString)
        cn.Open()

        Dim sheetName As String
        ' In VB a string compared with Nothing is treated as empty, so "" also falls through to
        ' the first table in the schema list. The $ suffix is how Jet names a worksheet.
        If iSheetName <> Nothing Then
            sheetName = iSheetName & "$"
        Else
            sheetName = _
                cn.GetOleDbSchemaTable( _
                    OleDb.OleDbSchemaGuid.Tables, _
                    Nothing _
                ).Rows(0)("TABLE_NAME").ToString()
        End If

        Dim cmd As OleDb.OleDbCommand
        Dim dr As OleDb.OleDbDataReader
        Dim row As DataRow

        Try
            cmd = New OleDb.OleDbCommand("SELECT * FROM [" & sheetName & "]", cn)
            dr = cmd.ExecuteReader()

            ' readonlyCount counts read-only table columns whose index lies within the reader's
            ' width. It widens the loop below so that skipping those columns still consumes every
            ' reader field.
            With iDataTable
                For i = 0 To iDataTable.Columns.Count - 1
                    If .Columns(i).ReadOnly Then
                        If dr.FieldCount - 1 >= i Then
                            readonlyCount += 1
                        End If
                    End If
                Next
            End With

            ' i indexes table columns and j indexes reader fields; they drift apart by one for
            ' each read-only column skipped.
            Do While dr.Read()
                row = iDataTable.NewRow()
                j = 0
                isVisibleData = False

                ' Here the loop bound comes from the reader width plus readonlyCount. For example,
                ' 4 fields with column 1 read-only gives i from 0 to 4, skips 1, and j reads 0 to
                ' 3. The table must have at least that many columns.
                If Not iDataTableUse Then

                    ' 読み取り専用でないか?
                    For i = 0 To dr.FieldCount - 1 + readonlyCount

                        ' 読み取り専用スキップ
                        If iDataTable.Columns(i).ReadOnly = True Then
                            Continue For
                        End If

                        If iDataTable.Columns(i).DataType Is GetType(Date) Then
                            '==============================================
                            ' 日付 Or NULL
                            '==============================================
                            If IsDBNull(dr(j)) Then
                                row(i) = DBNull.Value
                            Else
                                ' FormatDate returns digits reshaped to 0000/00/00, or Nothing for
                                ' non-numeric text; that string is what is stored in the Date
                                ' column.
                                row(i) = FormatDate(dr(j).ToString)
                                isVisibleData = True
                            End If
                            j += 1
                        ElseIf iDataTable.Columns(i).DataType Is GetType(Boolean) Then
                            '==============================================
                            ' チェックボックス型
                            '==============================================
                            If dr(j).ToString = iCheckTrue Then
                                ' Only a cell whose text equals iCheckTrue ("1" by default)
                                ' becomes True and counts as data; blanks and any other text give
                                ' False.
                                row(i) = True
                                isVisibleData = True
                            Else
                                row(i) = False
                            End If
                            j += 1
                        Else
                            '==============================================
                            ' その他
                            '==============================================
                            row(i) = dr(j)
                            ' DBNull.ToString is empty, so blank cells do not mark the row; a row
                            ' that is all blank, null or False is never added.
                            If row(i).ToString() <> Nothing Then
                                isVisibleData = True
                            End If
                            j += 1
                        End If
                    Next

                    If isVisibleData Then
                        iDataTable.Rows.Add(row)
                    End If

                Else

                    ' In this branch the bound is the table width, so the sheet must supply at
                    ' least one field per non-read-only column, or dr(j) throws.
                    For i = 0 To iDataTable.Columns.Count - 1

                        ' 読み取り専用スキップ
                        If iDataTable.Columns(i).ReadOnly = True Then
                            Continue For
                        End If

                        If iDataTable.Columns(i).DataType Is GetType(Date) Then
                            '==============================================
                            ' 日付 Or NULL
                            '==============================================
                            If IsDBNull(dr(j)) Then
                                row(i) = DBNull.Value
                            Else
                                row(i) = FormatDate(dr(j).ToString)
                                isVisibleData = True
                            End If
                            j += 1
                        ElseIf iDataTable.Columns(i).DataType Is GetType(Boolean) Then
                            '==============================================
                            ' チェックボックス型
                            '==============================================
                            If dr(j).ToString = iCheckTrue Then
                                row(i) = True
                                isVisibleData = True
                            Else
                                row(i) = False
                            End If
                            j += 1
                        Else
                            '==============================================
                            ' その他
                            '==============================================
                            row(i) = dr(j)
                            If row(i).ToString() <> Nothing Then
                                isVisibleData = True
                            End If
                            j += 1
                        End If
                    Next

                    If isVisibleData Then
                        iDataTable.Rows.Add(row)
                    End If

                End If
            Loop

        Finally
            ' The Finally releases the reader, the command and the connection even when reading or
            ' type conversion throws midway.
            If dr IsNot Nothing Then
                dr.Close()
            End If
            cmd.Dispose()
            cn.Close()
        End Try

        ' The caller's own table comes back with rows appended; rows it already held are not
        ' cleared.
        XLSToDataTable = iDataTable
    End Function

    '=============================================================
    ' 日付フォマッター
    '=============================================================
    Public Shared Function FormatDate( _
            ByVal iDate As String, _
            Optional ByVal iFormat As String = "0000/00/00" _
        ) As String

        ' Numeric text becomes an integer and is formatted with 0 placeholders and literal
        ' slashes: 12345678 gives 1234/56/78, and 5 gives 0000/00/05.
        If iDate <> Nothing AndAlso IsNumeric(iDate) Then
            iDate = Convert.ToInt32(iDate).ToString(iFormat)
        Else
            iDate = Nothing
        End If

        Return iDate

    End Function

    '=============================================================
    ' ISNUMERIC
    '=============================================================
    Public Shared Function IsNumeric( _
            ByVal stTarget As String _
        ) As Boolean

        Dim value As String = stTarget                  'string型数字
        Dim dblval As Double = 0.0              'double型変数

        ' This shadows the VB runtime IsNumeric inside the class. NumberStyles.Any with a Nothing
        ' provider uses the current culture, so signs, currency symbols, group separators and
        ' exponents all pass. The parsed value is discarded.
        Return Double.TryParse(value, Globalization.NumberStyles.Any, Nothing, dblval)

    End Function

End Class
