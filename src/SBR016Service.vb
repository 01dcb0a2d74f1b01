' Reads record rows through DAO classes, prints two record lists as Crystal Reports previews, can
' export one list to an Excel workbook, and rebuilds the Dao_TKIROKU_SHIN table inside a caller's
' transaction. PrintReport_Konkai and PrintReport_New follow the same path: they query header
' rows, stamp the GetTaikaimei value on each one, gather item rows in three groups (IDs 100–110,
' 200–207 and 300–329) into the typed dsListWork dataset, and open AbsReportPreview.
' PrintReport_New can instead pass the same rows to BorderOutExcel. InsertAndUpdateNewRecord
' inserts imported rows, reads the table back, drops the losing value of each neighbouring pair
' and passes the result to deleteInsert. Every write takes an FxTransaction owned by the caller,
' and each DAO is created and disposed within a single call.
Imports NC.Fx
Imports NC.Fx.Data
Imports SoftBallScore.OleDb
Imports NC.Fx.Windows
Imports NCCommonLib
Public Class SBR016Service
    Implements IDisposable

#Region "member valuables"
    ''' <summary>
    ''' Looks up messages by code. Both print methods show code E0042 when their header query
    ''' returns no rows.
    ''' </summary>
    Private _MessageProvider As New NC.Fx.Utilities.Message.MessageProvider()
    Public CnOLD As OleDbConnection

    Public cmOLD As New OleDbCommand
    Public daOLD As New OleDbDataAdapter


    Public txOLD As OleDbTransaction
#End Region

#Region "Read Methods"
    ''' <summary>
    ''' Returns whatever FillByKbnTop1 gives. The empty table created first is replaced, and the DAO
    ''' is disposed before the result is returned.
    ''' </summary>
    Friend Function GetThisTimeRecordTop1() As DataTable
        Dim recentRecord As New DataTable
        Using daoObj As New Dao_TKIROKU_KONKAI
            recentRecord = daoObj.FillByKbnTop1()
        End Using
        Return recentRecord
    End Function

    ''' <summary>
    ''' Builds one table from two queries. FillByKbnTop1_1 supplies the schema and the first rows.
    ''' DataTable.Merge then adds the rows of FillByKbnTop1_2, matching by primary key when the
    ''' table has one and appending otherwise.
    ''' </summary>
    Friend Function GetNewRecordTop1() As DataTable
        Dim recentRecord As New DataTable
        Using daoObj As New Dao_TKIROKU_SHIN
            recentRecord = daoObj.FillByKbnTop1_1()
            recentRecord.Merge(daoObj.FillByKbnTop1_2())
        End Using
        Return recentRecord
    End Function

#End Region

#Region "Insert Methods"

    ''' <summary>
    ''' Replaces the table contents with dt. Delete runs before Insert on one DAO opened on tran, so
    ''' both steps belong to the caller's transaction and the caller's commit or rollback covers the
    ''' pair. InsertAndUpdateNewRecord calls this as its last step.
    ''' </summary>
    Friend Sub deleteInsert(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using daoObj As New Dao_TKIROKU_SHIN(tran)
            ' delete
            daoObj.Delete()
            daoObj.Insert(dt)
        End Using
    End Sub

    ''' <summary>
    ''' Appends dt through Dao_TKIROKU_SHIN inside tran without deleting anything first.
    ''' InsertAndUpdateNewRecord uses it for rows imported from a file.
    ''' </summary>
    Friend Sub Insert(ByVal dt As DataTable, ByVal tran As FxTransaction)
        Using daoObj As New Dao_TKIROKU_SHIN(tran)
            daoObj.Insert(dt)
        End Using
    End Sub

    ''' <summary>
    ''' dt is ByRef, so the caller's variable is pointed at the table FillAll returns rather than
    ''' filled in place. Any table the caller passed in is left untouched.
    ''' </summary>
    Friend Sub FillAll(ByRef dt As DataTable, ByVal tran As FxTransaction)
        Using daoObj As New Dao_TKIROKU_SHIN(tran)
            dt = daoObj.FillAll()
        End Using
    End Sub

#End Region
    '**************************************************
    '[機  能] 今回の記録
    '[内  容] 
    '[戻り値] True:正常
    '[引数１] 
    '[引数２] 
    '**************************************************
    Friend Function PrintReport_Konkai() As Boolean

        ' The main report receives the whole dsListWork dataset through SetDataSource. Every table
        ' filled below must therefore be complete before the preview opens.
        Dim rptMatch As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016Report
        Dim rptMatch_01 As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016_01SUBReport
        Dim rptMatch_02 As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016_02SUBReport
        Dim rptMatch_03 As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016_03SUBReport

        Dim dsSkInfo As New dsListWork
        Dim dtwork As DataTable = Nothing
        Dim dtOut As DataTable = Nothing
        dtwork = Me.GetTKiroku_Konkai()

        ' An empty header result shows E0042 and returns False before any tournament name or item
        ' query is read and before any report is bound or shown.
        If dtwork.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            Return False
        End If

        ' Read once and written into every header row. An empty string is used when Dao_TAIKAIMEI
        ' returns no rows.
        Dim Taikaimei As String = GetTaikaimei()

        ' set titles        
        For i As Integer = 0 To dtwork.Rows.Count - 1
            ' The TAIKAIMEI column must already exist in the table from Get_Print_NewRecord_All;
            ' unlike PrintReport_New, this method adds no column.
            dtwork.Rows(i).Item("TAIKAIMEI") = Taikaimei
        Next

        ' DataTable.Merge copies rows into the typed table by column name. Columns missing from
        ' the typed table are added to it rather than dropped.
        dsSkInfo.dtSBR016.Merge(dtwork)
        dtwork = Nothing

        'データレコード取得
        '記録
        dtwork = Me.GetTKiroku_Konkai_Item(100, 3)
        ' First group: item IDs 100 to 110, with second argument 3 for 100–103 and 1 for the rest.
        ' Each call opens its own Dao_NewRecord, and without a primary key the merged rows follow
        ' call order.
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(101, 3))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(102, 3))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(103, 3))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(104, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(105, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(106, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(107, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(108, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(109, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(110, 1))
        ' The group must land in dtSBR016_01 before dtwork is reassigned to the next group.
        dsSkInfo.dtSBR016_01.Merge(dtwork)
        dtwork = Nothing
        '投手
        dtwork = Me.GetTKiroku_Konkai_Item(200, 1)
        ' Second group: IDs 200 to 207, all with second argument 1, merged into dtSBR016_02.
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(201, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(202, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(203, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(204, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(205, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(206, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(207, 1))
        dsSkInfo.dtSBR016_02.Merge(dtwork)

        dtwork = Nothing

        '打撃
        dtwork = Me.GetTKiroku_Konkai_Item(300, 2)
        ' Third group: IDs 300 and 301 use second argument 2 and IDs 302 to 329 use 1. The result
        ' goes to dtSBR016_03.
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(301, 2))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(302, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(303, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(304, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(305, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(306, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(307, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(308, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(309, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(310, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(311, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(312, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(313, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(314, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(315, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(316, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(317, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(318, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(319, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(320, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(321, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(322, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(323, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(324, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(325, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(326, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(327, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(328, 1))
        dtwork.Merge(Me.GetTKiroku_Konkai_Item(329, 1))

        dsSkInfo.dtSBR016_03.Merge(dtwork)

        '印刷処理
        rptMatch.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        ' Landscape is set before binding. SetDataSource hands over the header table and the three
        ' item groups together.
        rptMatch.SetDataSource(dsSkInfo)

        ' ShowDialog blocks until the user closes the preview. The form and the report are
        ' disposed only after that, and True is returned only once the preview has closed.
        Dim frm As New NCCommonLib.AbsReportPreview()
        With frm
            ._cr = rptMatch
            .Text = "今回の記録"
            ._pdfFileName = "今回の記録"
            .ShowDialog()
        End With
        frm.Dispose()
        rptMatch.Dispose()

        Return True

    End Function
    ''' <summary>
    ''' Header query for PrintReport_Konkai. It differs from GetTKiroku_New only in passing "1"
    ''' instead of "2".
    ''' </summary>
    Friend Function GetTKiroku_Konkai() As DataTable
        Dim retDt As DataTable
        Using daoObj As New Dao_NewRecord
            retDt = daoObj.Get_Print_NewRecord_All("1")
        End Using
        Return retDt
    End Function
    ''' <summary>
    ''' Takes the 大会名 column of the first row from GetTaikaimeiData. Later rows are ignored, and an
    ''' empty table gives String.Empty.
    ''' </summary>
    Private Function GetTaikaimei() As String
        Dim dt As DataTable
        Dim reValue As String = ""
        dt = GetTaikaimeiData()
        If dt.Rows.Count = 0 Then
            Return String.Empty
        End If
        reValue = dt.Rows(0).Item("大会名").ToString
        Return reValue
    End Function
    ''' <summary>
    ''' Returns every Dao_TAIKAIMEI row. GetTaikaimei reads only the first.
    ''' </summary>
    Friend Function GetTaikaimeiData() As DataTable
        Dim retDt As DataTable
        Using daoObj As New Dao_TAIKAIMEI
            retDt = daoObj.FillAll()
        End Using
        Return retDt
    End Function
    ''' <summary>
    ''' itemID and koumokuID are passed through with flag "1". One report makes 49 such calls (11 +
    ''' 8 + 30), and each opens and disposes its own DAO.
    ''' </summary>
    Friend Function GetTKiroku_Konkai_Item(ByVal itemID As Integer, ByVal koumokuID As Integer) As DataTable
        Dim retDt As DataTable
        Using daoObj As New Dao_NewRecord
            retDt = daoObj.Get_Print_NewRecord(itemID, koumokuID, "1")
        End Using
        Return retDt
    End Function
    '**************************************************
    '[機  能] 新規の記録
    '[内  容] 
    '[戻り値] True:正常
    '[引数１] 
    '[引数２] 
    '**************************************************
    Friend Function PrintReport_New(Optional ByVal ExcelOut As Boolean = False) As Boolean

        ' ExcelOut chooses the output. False previews the report as PrintReport_Konkai does. True
        ' asks for a file name first, then writes the item rows to an .xlsx workbook instead of
        ' printing.
        Dim rptMatch As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016Report
        Dim rptMatch_01 As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016_01SUBReport
        Dim rptMatch_02 As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016_02SUBReport
        Dim rptMatch_03 As CrystalDecisions.CrystalReports.Engine.ReportClass = New SBR016_03SUBReport

        Dim dsSkInfo As New dsListWork
        Dim dtwork As DataTable = Nothing

        Dim dtKirokuRecord_01 As DataTable
        Dim dtKirokuRecord_02 As DataTable
        Dim dtKirokuRecord_03 As DataTable

        Dim strFileName As String
        Dim dtOut As DataTable = Nothing

        dtwork = Me.GetTKiroku_New()

        ' An empty header result returns False with E0042 before the save dialog appears.
        If dtwork.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            Return False
        End If

        ' Starting name for the save dialog: literal text around a 14-digit local timestamp in the
        ' yyyyMMddHHmmss pattern. In Excel mode the dialog replaces it with the chosen path.
        strFileName = "【新記録_" & System.DateTime.Now.ToString("yyyyMMddHHmmss") & "】"

        If ExcelOut Then
            ' CSV出力ファイル名取得
            If Not SaveFileDialog(strFileName) Then
                Return False
            End If
        End If

        Dim Taikaimei As String = GetTaikaimei()

        ' set titles
        dtwork.Columns.Add("大会名")

        ' The 大会名 column is added just above; Columns.Add throws DuplicateNameException if the
        ' query already returned a column of that name. Every row then receives the same value.
        For i As Integer = 0 To dtwork.Rows.Count - 1
            dtwork.Rows(i).Item("大会名") = Taikaimei
        Next

        dsSkInfo.dtSBR016.Merge(dtwork)
        dtwork = Nothing

        'データレコード取得

        '記録
        dtwork = Me.GetTKiroku_New_Item(100, 3)
        dtwork.Merge(Me.GetTKiroku_New_Item(101, 3))
        dtwork.Merge(Me.GetTKiroku_New_Item(102, 3))
        dtwork.Merge(Me.GetTKiroku_New_Item(103, 3))
        dtwork.Merge(Me.GetTKiroku_New_Item(104, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(105, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(106, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(107, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(108, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(109, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(110, 1))
        dsSkInfo.dtSBR016_01.Merge(dtwork)
        ' Copy takes schema and rows at this moment, so the Excel path can recombine the groups
        ' after dtwork has been reassigned. The other two groups are copied the same way.
        dtKirokuRecord_01 = dtwork.Copy
        dtwork = Nothing
        '投手
        dtwork = Me.GetTKiroku_New_Item(200, 1)
        dtwork.Merge(Me.GetTKiroku_New_Item(201, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(202, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(203, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(204, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(205, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(206, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(207, 1))
        dsSkInfo.dtSBR016_02.Merge(dtwork)
        dtKirokuRecord_02 = dtwork.Copy
        dtwork = Nothing

        '打撃
        dtwork = Me.GetTKiroku_New_Item(300, 2)
        ' Third group: IDs 300 and 301 use second argument 2 and IDs 302 to 329 use 1, as in
        ' PrintReport_Konkai.
        dtwork.Merge(Me.GetTKiroku_New_Item(301, 2))
        dtwork.Merge(Me.GetTKiroku_New_Item(302, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(303, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(304, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(305, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(306, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(307, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(308, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(309, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(310, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(311, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(312, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(313, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(314, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(315, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(316, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(317, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(318, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(319, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(320, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(321, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(322, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(323, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(324, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(325, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(326, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(327, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(328, 1))
        dtwork.Merge(Me.GetTKiroku_New_Item(329, 1))

        dsSkInfo.dtSBR016_03.Merge(dtwork)
        dtKirokuRecord_03 = dtwork.Copy

        ' Preview path. It matches PrintReport_Konkai except for the title and the PDF file name.
        If Not ExcelOut Then
            '印刷処理
            rptMatch.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
            rptMatch.SetDataSource(dsSkInfo)

            Dim frm As New NCCommonLib.AbsReportPreview
            With frm
                .Text = "新記録"
                ._cr = rptMatch
                ._pdfFileName = "新記録"
                .ShowDialog()
            End With
            frm.Dispose()
            rptMatch.Dispose()
        Else
            Try
                dtwork = Nothing
                ' Starts from a copy of the first group so that dtKirokuRecord_01 itself stays
                ' unchanged while the other two are merged in.
                dtwork = dtKirokuRecord_01.Copy
                dtwork.Merge(dtKirokuRecord_02)
                dtwork.Merge(dtKirokuRecord_03)
                Dim dv As DataView
                dv = dtwork.DefaultView
                ' Sorting through DefaultView and ToTable produces a new table ordered by NENDO,
                ' then KUBUN, then KOUMOKU_ID. BorderOutExcel writes rows in table order, so this
                ' sets the row order of the sheet.
                dv.Sort = "NENDO, KUBUN,KOUMOKU_ID"
                dtwork = dv.ToTable
                BorderOutExcel("PrintReport_New", dtwork, strFileName)
            Catch ex As Exception
                MsgBox("処理が異常終了しました。", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly)
            End Try
        End If
        Return True
    End Function

    ''' <summary>
    ''' Header query for PrintReport_New, passing flag "2" to the same DAO call that
    ''' GetTKiroku_Konkai uses.
    ''' </summary>
    Friend Function GetTKiroku_New() As DataTable
        Dim retDt As DataTable
        Using daoObj As New Dao_NewRecord
            retDt = daoObj.Get_Print_NewRecord_All("2")
        End Using
        Return retDt
    End Function
    ''' <summary>
    ''' Same as GetTKiroku_Konkai_Item but with flag "2". It opens and disposes one DAO per call.
    ''' </summary>
    Friend Function GetTKiroku_New_Item(ByVal itemID As Integer, ByVal koumokuID As Integer) As DataTable
        Dim retDt As DataTable
        Using daoObj As New Dao_NewRecord
            retDt = daoObj.Get_Print_NewRecord(itemID, koumokuID, "2")
        End Using
        Return retDt
    End Function

    ''' <summary>
    ''' Uses the DAO's parameterless constructor, so this read takes no caller transaction, unlike
    ''' the methods that receive tran.
    ''' </summary>
    Friend Function GetNewRecord() As DataTable
        Dim newRecord As New DataTable
        Using daoObj As New Dao_TKIROKU_SHIN
            newRecord = daoObj.FillAllItemSort()
        End Using
        Return newRecord
    End Function


    ''' <summary>
    ''' Reads inside tran, so rows inserted earlier in the same transaction by
    ''' InsertAndUpdateNewRecord are visible. The pairwise loop there depends on this query
    ''' returning rows of the same item next to each other.
    ''' </summary>
    Friend Function GetNewRecordDistinct(ByVal tran As FxTransaction) As DataTable
        Dim newRecord As New DataTable
        Using daoObj As New Dao_TKIROKU_SHIN(tran)
            newRecord = daoObj.FillAllItemSortDistinct()
        End Using
        Return newRecord
    End Function

    ''' <summary>
    ''' Same read as GetNewRecord but through Dao_TKIROKU_KONKAI.
    ''' </summary>
    Friend Function GetNewRecordKonkai() As DataTable
        Dim newRecord As New DataTable
        Using daoObj As New Dao_TKIROKU_KONKAI
            newRecord = daoObj.FillAllItemSort()
        End Using
        Return newRecord
    End Function


    ''' <summary>
    ''' Rebuilds the Dao_TKIROKU_SHIN table within tran. Imported rows are inserted, the table is
    ''' read back, and the losing value of each neighbouring pair of rows for the same item is
    ''' filtered out of a copy. A fixed set of item rows is appended, and the copy replaces the
    ''' table through deleteInsert.
    ''' </summary>
    Friend Sub InsertAndUpdateNewRecord(ByVal dt As DataTable, ByVal importDt As DataTable, ByVal tran As FxTransaction)

        Dim dv As DataView
        Dim recentRecord As New DataTable
        Dim dist As DataTable

        ' INSERT DATA THAT IMPORTED FROM CSV FILE
        If Not importDt Is Nothing AndAlso importDt.Rows.Count > 0 Then
            ' A Nothing or empty import table skips the insert, and the method then works on
            ' whatever the table already holds.
            Me.Insert(importDt, tran)
        End If

        recentRecord = Me.GetNewRecordDistinct(tran)

        Dim curItemID As String = String.Empty
        Dim itemID As String

        ' recentRecord is only read, and every removal happens on dist. Each comparison therefore
        ' uses the original neighbour rows even after earlier filters have removed matches.
        dist = recentRecord.Copy()

        ' Walks from the last row down to row 1 and compares each row with the one before it. A
        ' pair counts only when 区分, 項目ＩＤ and 項目 all match. Each adjacent pair is judged on its
        ' own, so with three rows of one item there are two separate comparisons. Tables with 0 or
        ' 1 rows skip the loop.
        For i As Integer = recentRecord.Rows.Count - 1 To 1 Step -1
            ' CHECKING if curRowItem_ID = preRowItem_ID 
            If recentRecord.Rows(i).Item("区分").ToString() = recentRecord.Rows(i - 1).Item("区分").ToString() _
            AndAlso recentRecord.Rows(i).Item("項目ＩＤ").ToString() = recentRecord.Rows(i - 1).Item("項目ＩＤ").ToString() _
            AndAlso recentRecord.Rows(i).Item("項目").ToString() = recentRecord.Rows(i - 1).Item("項目").ToString() Then
                curItemID = recentRecord.Rows(i).Item("項目ＩＤ").ToString()
                ' Items 200 and 201 are never compared, so all their rows stay in dist.
                If curItemID = "200" OrElse curItemID = "201" Then
                    Continue For
                Else
                    ' A blank current 記録 skips the pair. A blank previous 記録 is compared as the
                    ' zero value set in each branch below.
                    If String.IsNullOrEmpty(recentRecord.Rows(i).Item("記録").ToString().Trim()) Then Continue For
                    ' itemID holds the previous row's 記録 text, not an item ID. Each branch parses
                    ' both sides in the format of that item.
                    itemID = recentRecord.Rows(i - 1).Item("記録").ToString().Trim()

                    Select Case curItemID
                        ' Item 100 keeps the earlier time. If the current value is later, rows
                        ' holding the current value are removed; if the previous value is later,
                        ' rows holding it are removed; equal values remove nothing. Example:
                        ' previous 12:30 and current 12:45 removes the 12:45 rows.
                        Case "100"
                            If String.IsNullOrEmpty(itemID) Then itemID = "00:00"
                            Select Case True
                                Case System.DateTime.Parse(recentRecord.Rows(i).Item("記録").ToString()) > System.DateTime.Parse(itemID)
                                    dv = dist.DefaultView
                                    ' The filter drops every dist row with this 項目ＩＤ and exactly
                                    ' this 記録 text, so duplicates of the losing value go with it.
                                    ' ToTable returns a new table, whose own DefaultView serves
                                    ' the next filter.
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (recentRecord.Rows(i).Item("記録").ToString() & "')")))
                                    dist = dv.ToTable()
                                Case System.DateTime.Parse(recentRecord.Rows(i).Item("記録").ToString()) < System.DateTime.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (itemID & "')")))
                                    dist = dv.ToTable()
                            End Select
                        ' Items 101 and 102 reverse item 100 and keep the later time.
                        ' DateTime.Parse throws on text it cannot read, and the exception leaves
                        ' the method with the transaction still open for the caller.
                        Case "101", "102"
                            If String.IsNullOrEmpty(itemID) Then itemID = "00:00"
                            Select Case True
                                Case System.DateTime.Parse(recentRecord.Rows(i).Item("記録").ToString()) < System.DateTime.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (recentRecord.Rows(i).Item("記録").ToString() & "')")))
                                    dist = dv.ToTable()
                                Case System.DateTime.Parse(recentRecord.Rows(i).Item("記録").ToString()) > System.DateTime.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (itemID & "')")))
                                    dist = dv.ToTable()
                            End Select
                        ' Items 300 and 301 are compared as decimals and the larger value is kept.
                        ' For example, previous 0.333 and current 0.400 removes the 0.333 rows.
                        Case "300", "301"
                            ' ====== FROM BIGGER =======
                            If String.IsNullOrEmpty(itemID) Then itemID = "0.000"
                            Select Case True
                                ' IF current > pre accept as TOP 1
                                ' ELSE re-select TOP 1
                                Case System.Double.Parse(recentRecord.Rows(i).Item("記録").ToString()) < System.Double.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (recentRecord.Rows(i).Item("記録").ToString() & "')")))
                                    dist = dv.ToTable()
                                Case System.Double.Parse(recentRecord.Rows(i).Item("記録").ToString()) > System.Double.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (itemID & "')")))
                                    dist = dv.ToTable()
                            End Select
                        ' Items 105 and 205 are compared as integers and the smaller value is
                        ' kept. For example, previous 4 and current 6 removes the 6 rows.
                        Case "105", "205"
                            If String.IsNullOrEmpty(itemID) Then itemID = "0"
                            Select Case True
                                Case System.Int32.Parse(recentRecord.Rows(i).Item("記録").ToString()) > System.Int32.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (recentRecord.Rows(i).Item("記録").ToString() & "')")))
                                    dist = dv.ToTable()
                                Case System.Int32.Parse(recentRecord.Rows(i).Item("記録").ToString()) < System.Int32.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (itemID & "')")))
                                    dist = dv.ToTable()
                            End Select
                        ' Every other item is compared as an integer and the larger value is kept.
                        ' For example, previous 12 and current 15 falls into the second case and
                        ' removes rows whose 記録 is 12. Int32.Parse throws FormatException on
                        ' non-integer text.
                        Case Else
                            ' ====== FROM BIGGER =======
                            If String.IsNullOrEmpty(itemID) Then itemID = "0"
                            Select Case True
                                ' IF current > pre accept as TOP 1
                                ' ELSE re-select TOP 1
                                Case System.Int32.Parse(recentRecord.Rows(i).Item("記録").ToString()) < System.Int32.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (recentRecord.Rows(i).Item("記録").ToString() & "')")))
                                    dist = dv.ToTable()
                                Case System.Int32.Parse(recentRecord.Rows(i).Item("記録").ToString()) > System.Int32.Parse(itemID)
                                    dv = dist.DefaultView
                                    dv.RowFilter = "NOT(項目ＩＤ ='" & (curItemID & ("' AND 記録 = '" & (itemID & "')")))
                                    dist = dv.ToTable()
                            End Select
                    End Select
                End If
            End If
        Next

        If dist IsNot Nothing Then
            ' If every row was filtered out, the method returns without adding the fixed rows and
            ' without touching the table.
            If dist.Rows.Count = 0 Then Return
            ' Appends eleven fixed rows that fill only the first three columns of dist by
            ' position; the other columns take their defaults. They are added after the
            ' comparisons, so no filter ever removes them.
            dist.Rows.Add("2", "204", "最多連続奪三振")
            dist.Rows.Add("3", "304", "最多打点数(1イニング)")
            dist.Rows.Add("3", "310", "最多本塁打(1イニング)")
            dist.Rows.Add("3", "314", "満塁本塁打")
            dist.Rows.Add("3", "317", "最多三塁打(1イニング)")
            dist.Rows.Add("3", "320", "最多二塁打(1イニング)")
            dist.Rows.Add("3", "323", "最多安打数(1イニング)")
            dist.Rows.Add("3", "324", "連続安打数(個人)")
            dist.Rows.Add("3", "325", "連続安打数(チーム)")
            dist.Rows.Add("3", "326", "サイクルヒット")
            dist.Rows.Add("3", "329", "最多盗塁数(1イニング)")
            ' Clearing RowFilter makes ToTable keep every row, including the appended ones,
            ' ordered by the two sort columns.
            dv = dist.DefaultView
            dv.Sort = "区分, 項目ID"
            dv.RowFilter = ""
            dist = dv.ToTable()
            ' A second SBR016Service is created only to call deleteInsert. It receives the same
            ' tran, so the replacement and the earlier import insert share one transaction.
            Using daoObj As New SBR016Service
                daoObj.deleteInsert(dist, tran)
            End Using
        End If
    End Sub

#Region "IDisposable Support"
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' Records disposal in disposedValue. The DAOs and report objects are released by the
        ' methods that create them, through Using blocks and explicit Dispose calls.
        If Not Me.disposedValue Then
        End If
        Me.disposedValue = True
    End Sub

#End Region
    ''' <summary>
    ''' Writes iDT to a new SpreadsheetGear workbook with one heading row and saves it as .xlsx at
    ''' iFileName. It then starts Excel through COM interop and opens the file for the user. Cells
    ''' are laid out only when iType is "PrintReport_New"; any other value saves just the renamed
    ''' empty sheet. Errors are shown in a message box rather than thrown.
    ''' </summary>
    Private Sub BorderOutExcel(ByVal iType As String, ByVal iDT As DataTable, ByVal iFileName As String)

        Dim excelApplication As Excel.Application
        Dim excelWorkBooks As Excel.Workbooks
        Dim xBorder As SpreadsheetGear.IBorder
        Dim xRange As SpreadsheetGear.IRange
        Dim iRow As Integer
        Dim xInterior As SpreadsheetGear.IInterior
        Dim GYO_WIDTH_1 As Double
        Dim GYO_WIDTH_2 As Double
        Dim GYO_WIDTH_3 As Double
        Dim GYO_WIDTH_4 As Double
        Dim GYO_WIDTH_5 As Double
        Dim GYO_WIDTH_6 As Double
        Dim GYO_WIDTH_7 As Double
        Dim GYO_WIDTH_8 As Double
        Dim GYO_WIDTH_9 As Double
        Dim GYO_WIDTH_10 As Double
        Dim iLastLine As String
        Dim iHeader As Integer
        Dim iCnt As Integer
        Dim intCount As Integer

        Dim oBook As SpreadsheetGear.IWorkbook
        Dim oSheet As SpreadsheetGear.IWorksheet

        ' The workbook set uses the current culture, which decides how text written through
        ' Formula is read as numbers or dates.
        Dim workbookSet As SpreadsheetGear.IWorkbookSet = SpreadsheetGear.Factory.GetWorkbookSet(System.Globalization.CultureInfo.CurrentCulture)
        oBook = workbookSet.Workbooks.Add
        oSheet = oBook.Worksheets(0)
        xRange = oSheet.Cells
        iCnt = 0
        ' The widths step by 3.0 from 4.8, and only numbers 1, 2, 3, 7 and 10 are used below.
        ' GYO_WIDTH_3 = 10.8 covers most columns.
        GYO_WIDTH_1 = 4.8
        GYO_WIDTH_2 = 7.8
        GYO_WIDTH_3 = 10.8
        GYO_WIDTH_4 = 13.8
        GYO_WIDTH_5 = 16.8
        GYO_WIDTH_6 = 19.8
        GYO_WIDTH_7 = 22.8
        GYO_WIDTH_8 = 25.8
        GYO_WIDTH_9 = 28.8
        GYO_WIDTH_10 = 31.8

        oSheet.Name = "Ｔ記録新"

        Try
            Select Case iType
                Case "PrintReport_New"
                    oSheet.Cells("A:A").ColumnWidth = GYO_WIDTH_1
                    oSheet.Cells("B:B").ColumnWidth = GYO_WIDTH_2
                    oSheet.Cells("C:C").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("D:D").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("E:E").ColumnWidth = GYO_WIDTH_7
                    oSheet.Cells("F:F").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("G:G").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("H:H").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("I:I").ColumnWidth = GYO_WIDTH_10
                    oSheet.Cells("J:J").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("K:K").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("L:L").ColumnWidth = GYO_WIDTH_10
                    oSheet.Cells("M:M").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("N:N").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("O:O").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("P:P").ColumnWidth = GYO_WIDTH_3
                    oSheet.Cells("Q:Q").ColumnWidth = GYO_WIDTH_3

                    ' iLastLine completes ranges such as "A5:Q5". With iHeader = 18, left edges
                    ' are drawn on A through R, and the left edge of R closes the right side of Q.
                    iLastLine = ":Q"
                    iHeader = 18

                    ' iCnt is the sheet row. The first pass writes the heading in row 1 and moves
                    ' iCnt to 2, so data row iRow lands on sheet row iRow + 2 (iRow 0 on row 2,
                    ' iRow 9 on row 11). An empty iDT writes no heading at all.
                    For iRow = 0 To iDT.Rows.Count - 1

                        iCnt = iCnt + 1
                        If iCnt = 1 Then

                            Call BORDER_LINE_TATE(workbookSet, oBook, oSheet, xRange, iCnt, iCnt + 1, 1, iHeader)
                            '見出し
                            xInterior = xRange("A" & iCnt & iLastLine & iCnt).Interior
                            ' The yellow fill covers A1:Q1. The double medium border is applied to
                            ' the top edge of row 2, the line between the heading and the first
                            ' data row.
                            xInterior.Color = System.Drawing.Color.Yellow
                            xBorder = xRange("A" & iCnt & iLastLine & iCnt).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            xBorder = xRange("A" & iCnt + 1 & iLastLine & (iCnt + 1)).Borders(SpreadsheetGear.BordersIndex.EdgeTop)
                            xBorder.LineStyle = SpreadsheetGear.LineStyle.Double
                            xBorder.Weight = SpreadsheetGear.BorderWeight.Medium
                            '見出し
                            oBook.Worksheets(0).Cells("A" & iCnt).Formula = "年度"
                            oBook.Worksheets(0).Cells("B" & iCnt).Formula = "区分"
                            oBook.Worksheets(0).Cells("C" & iCnt).Formula = "区分名"
                            oBook.Worksheets(0).Cells("D" & iCnt).Formula = "項目ＩＤ"
                            oBook.Worksheets(0).Cells("E" & iCnt).Formula = "項目名"
                            oBook.Worksheets(0).Cells("F" & iCnt).Formula = "試合番号"
                            oBook.Worksheets(0).Cells("G" & iCnt).Formula = "イニング"
                            oBook.Worksheets(0).Cells("H" & iCnt).Formula = "記録表示"
                            oBook.Worksheets(0).Cells("I" & iCnt).Formula = "先攻チーム"
                            oBook.Worksheets(0).Cells("J" & iCnt).Formula = "先攻得点"
                            oBook.Worksheets(0).Cells("K" & iCnt).Formula = "先攻内訳"
                            oBook.Worksheets(0).Cells("L" & iCnt).Formula = "後攻チーム"
                            oBook.Worksheets(0).Cells("M" & iCnt).Formula = "後攻得点"
                            oBook.Worksheets(0).Cells("N" & iCnt).Formula = "後攻内訳"
                            oBook.Worksheets(0).Cells("O" & iCnt).Formula = "時間"
                            oBook.Worksheets(0).Cells("P" & iCnt).Formula = "記録率"
                            oBook.Worksheets(0).Cells("Q" & iCnt).Formula = "記録番号"
                            iCnt = iCnt + 1
                        End If

                        ' Each data row gets a double medium bottom edge across A:Q and left edges
                        ' from A to R, so the grid is built one row at a time.
                        xBorder = xRange("A" & iCnt & iLastLine & iCnt).Borders(SpreadsheetGear.BordersIndex.EdgeBottom)
                        xBorder.LineStyle = SpreadsheetGear.LineStyle.Double
                        xBorder.Weight = SpreadsheetGear.BorderWeight.Medium

                        Call BORDER_LINE_TATE(workbookSet, oBook, oSheet, xRange, iCnt, iCnt, 1, iHeader)

                        ' intCount starts at 0 and counts data rows, so column Q numbers them 1,
                        ' 2, 3 in sheet order.
                        intCount = intCount + 1

                        oBook.Worksheets(0).Cells("A" & iCnt).Formula = iDT.Rows(iRow).Item("NENDO").ToString '年度
                        oBook.Worksheets(0).Cells("B" & iCnt).Formula = iDT.Rows(iRow).Item("KUBUN").ToString '試合の部
                        ' KUBUN values 1, 2 and 3 receive a section name in column C; any other
                        ' value leaves C empty.
                        Select Case iDT.Rows(iRow).Item("KUBUN").ToString
                            Case "1"
                                oBook.Worksheets(0).Cells("C" & iCnt).Formula = "試合の部" '区分名
                            Case "2"
                                oBook.Worksheets(0).Cells("C" & iCnt).Formula = "投手の部" '区分名
                            Case "3"
                                oBook.Worksheets(0).Cells("C" & iCnt).Formula = "打撃の部" '区分名
                        End Select


                        oBook.Worksheets(0).Cells("D" & iCnt).Formula = iDT.Rows(iRow).Item("KOUMOKU_ID").ToString '項目ＩＤ
                        oBook.Worksheets(0).Cells("E" & iCnt).Formula = iDT.Rows(iRow).Item("KOUMOKU").ToString '項目名
                        oBook.Worksheets(0).Cells("F" & iCnt).Formula = iDT.Rows(iRow).Item("SHIAI_BANGO").ToString '試合番号
                        oBook.Worksheets(0).Cells("G" & iCnt).Formula = iDT.Rows(iRow).Item("ININNG").ToString 'イニング
                        ' Text format is set before the value is written, so KIROKU_HYOJI stays as
                        ' typed and display strings such as times are not turned into numbers or
                        ' dates.
                        xRange("H" & iCnt).NumberFormat = "@"
                        oBook.Worksheets(0).Cells("H" & iCnt).Formula = iDT.Rows(iRow).Item("KIROKU_HYOJI").ToString '記録表示
                        oBook.Worksheets(0).Cells("I" & iCnt).Formula = iDT.Rows(iRow).Item("TEAM_NAME1").ToString
                        oBook.Worksheets(0).Cells("J" & iCnt).Formula = iDT.Rows(iRow).Item("SAKI_GOUKEI").ToString '先攻得点
                        oBook.Worksheets(0).Cells("K" & iCnt).Formula = iDT.Rows(iRow).Item("RECORD_1").ToString '先攻内訳
                        oBook.Worksheets(0).Cells("L" & iCnt).Formula = iDT.Rows(iRow).Item("TEAM_NAME2").ToString
                        oBook.Worksheets(0).Cells("M" & iCnt).Formula = iDT.Rows(iRow).Item("ATO_GOUKEI").ToString '後攻得点
                        oBook.Worksheets(0).Cells("N" & iCnt).Formula = iDT.Rows(iRow).Item("RECORD_2").ToString '後攻内訳
                        oBook.Worksheets(0).Cells("O" & iCnt).Formula = iDT.Rows(iRow).Item("JIKAN").ToString '時間
                        oBook.Worksheets(0).Cells("P" & iCnt).Formula = iDT.Rows(iRow).Item("KIROKURITU").ToString '記録率
                        oBook.Worksheets(0).Cells("Q" & iCnt).Formula = intCount.ToString  '記録番号
                    Next
            End Select

            ' The file is saved before Excel starts, so a failure in the interop steps still
            ' leaves the saved workbook on disk.
            oBook.SaveAs(iFileName, SpreadsheetGear.FileFormat.Excel12)

            ' Excel is made visible and left running with the workbook open. The method keeps no
            ' reference that would close it.
            excelApplication = New Excel.ApplicationClass
            excelWorkBooks = excelApplication.Workbooks
            excelApplication.Visible = True
            excelWorkBooks.Open(iFileName)
        Catch ex As Exception
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Draws a double medium left border on each column numbered iRETSU_START to iRETSU_END (1 = A
    ''' through 33 = AG), over rows iGYO_START to iGYO_END. For example, rows 2 to 2 with columns 1
    ''' to 18 set the left edges of A2 through R2. A column number outside 1 to 33 matches no case,
    ''' so xBorder keeps its earlier value or stays Nothing.
    ''' </summary>
    Private Sub BORDER_LINE_TATE(ByRef workbookSet As SpreadsheetGear.IWorkbookSet, ByRef workbook As SpreadsheetGear.IWorkbook, _
                    ByRef worksheet As SpreadsheetGear.IWorksheet, ByRef cells As SpreadsheetGear.IRange, _
                    ByVal iGYO_START As Integer, ByVal iGYO_END As Integer, _
                    ByVal iRETSU_START As Integer, ByVal iRETSU_END As Integer)
        Dim xBorder As SpreadsheetGear.IBorder = Nothing
        Dim iRetsu As Integer

        For iRetsu = iRETSU_START To iRETSU_END
            Select Case iRetsu
                Case 1
                    xBorder = cells("A" & iGYO_START & ":" & "A" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 2
                    xBorder = cells("B" & iGYO_START & ":" & "B" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 3
                    xBorder = cells("C" & iGYO_START & ":" & "C" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 4
                    xBorder = cells("D" & iGYO_START & ":" & "D" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 5
                    xBorder = cells("E" & iGYO_START & ":" & "E" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 6
                    xBorder = cells("F" & iGYO_START & ":" & "F" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 7
                    xBorder = cells("G" & iGYO_START & ":" & "G" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 8
                    xBorder = cells("H" & iGYO_START & ":" & "H" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 9
                    xBorder = cells("I" & iGYO_START & ":" & "I" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 10
                    xBorder = cells("J" & iGYO_START & ":" & "J" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 11
                    xBorder = cells("K" & iGYO_START & ":" & "K" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 12
                    xBorder = cells("L" & iGYO_START & ":" & "L" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 13
                    xBorder = cells("M" & iGYO_START & ":" & "M" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 14
                    xBorder = cells("N" & iGYO_START & ":" & "N" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 15
                    xBorder = cells("O" & iGYO_START & ":" & "O" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 16
                    xBorder = cells("P" & iGYO_START & ":" & "P" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 17
                    xBorder = cells("Q" & iGYO_START & ":" & "Q" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 18
                    xBorder = cells("R" & iGYO_START & ":" & "R" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 19
                    xBorder = cells("S" & iGYO_START & ":" & "S" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 20
                    xBorder = cells("T" & iGYO_START & ":" & "T" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 21
                    xBorder = cells("U" & iGYO_START & ":" & "U" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 22
                    xBorder = cells("V" & iGYO_START & ":" & "V" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 23
                    xBorder = cells("W" & iGYO_START & ":" & "W" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 24
                    xBorder = cells("X" & iGYO_START & ":" & "X" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 25
                    xBorder = cells("Y" & iGYO_START & ":" & "Y" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 26
                    xBorder = cells("Z" & iGYO_START & ":" & "Z" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 27
                    xBorder = cells("AA" & iGYO_START & ":" & "AA" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 28
                    xBorder = cells("AB" & iGYO_START & ":" & "AB" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 29
                    xBorder = cells("AC" & iGYO_START & ":" & "AC" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 30
                    xBorder = cells("AD" & iGYO_START & ":" & "AD" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 31
                    xBorder = cells("AE" & iGYO_START & ":" & "AE" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 32
                    xBorder = cells("AF" & iGYO_START & ":" & "AF" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 33
                    xBorder = cells("AG" & iGYO_START & ":" & "AG" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
            End Select
            ' Style and weight are applied after the Select, to whichever column edge was picked
            ' on this pass.
            xBorder.LineStyle = SpreadsheetGear.LineStyle.Double
            xBorder.Weight = SpreadsheetGear.BorderWeight.Medium
        Next
    End Sub
    ''' <summary>
    ''' Shows a save dialog seeded with pFileName and limited to .xlsx. On OK, the ByRef argument
    ''' receives the full chosen path and True is returned. On cancel the name is left as it was and
    ''' False is returned.
    ''' </summary>
    Private Function SaveFileDialog(ByRef pFileName As String) As Boolean

        Dim bRet As Boolean = False

        Dim o As New System.Windows.Forms.SaveFileDialog
        o.Title = "ファイルの保存"
        o.FileName = pFileName
        o.Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.xlsx;*.XLSX"
        o.FilterIndex = 2
        ' RestoreDirectory puts the process's current directory back after the dialog closes.
        ' OverwritePrompt asks before replacing an existing file, and CheckPathExists requires an
        ' existing folder.
        o.RestoreDirectory = True

        o.ShowHelp = False
        o.OverwritePrompt = True
        o.CheckPathExists = True

        If o.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            bRet = True
            pFileName = o.FileName
        Else
            bRet = False
        End If

        ' The dialog is disposed before returning on both outcomes.
        o.Dispose()

        Return bRet

    End Function

#Region " IDisposable Support "
    ''' <summary>
    '''   リソースを解放します
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        ' このコードを変更しないでください。クリーンアップ コードを上の Dispose(ByVal disposing As Boolean) に記述します。
        Dispose(True)
        ' Dispose(True) sets disposedValue. SuppressFinalize tells the runtime that no finalizer
        ' call is needed for this instance.
        GC.SuppressFinalize(Me)
    End Sub
#End Region

End Class
