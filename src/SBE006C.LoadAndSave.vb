Partial Public Class SBE006C
    Inherits NCCommonLib.AbsInputForm

    ' 速報の区分: 0 投手, 1 捕手, 2 本塁打, 3 三塁打, 4 二塁打 (SBR008Service の読み順)
    Private Const KBN_TOSHU As Integer = 0
    ''' <summary>
    ''' Number of categories per side. SokuhoGrid, both button handlers and the save loop use it to
    ''' turn a flat index into (side, category) with integer division and Mod, so it has to match
    ''' the five grids each side has.
    ''' </summary>
    Private Const KBN_COUNT As Integer = 5

    ' ========================================================================== 
    ' コンストラクタ（試合番号）
    ' ========================================================================== 
    Public Sub New(ByVal gameNo As Integer)
        InitializeComponent()
        ' _GameNo is the key for every service call on this form: loading, saving, deleting and
        ' printing all pass it.
        _GameNo = gameNo
        ' One FxTransaction per form instance; SaveSokuho and btnDelete_Click each begin it, then
        ' commit it or roll it back around their service calls.
        Transaction = New FxTransaction
    End Sub

    ''' <summary>先攻後攻 × 区分 の一覧（先攻: spd02..spd06、後攻: spd07..spd11）</summary>
    Private Function SokuhoGrid(ByVal senkoKoko As Integer, ByVal kbn As Integer) As NC.Fx.Windows.Forms.FxSpread.FxSpread
        ' The array order sets the index. Side 0 takes positions 0–4 and side 1 takes positions
        ' 5–9, each in category order 0..4.
        Dim grids() As NC.Fx.Windows.Forms.FxSpread.FxSpread = {spd02, spd03, spd04, spd05, spd06, spd07, spd08, spd09, spd10, spd11}
        ' Flat index = side × KBN_COUNT + category. For example, side 1 and category 2 give 1×5+2
        ' = 7, which is spd09. There is no range check, so a side outside 0..1 or a category
        ' outside 0..4 throws IndexOutOfRangeException.
        Return grids(senkoKoko * KBN_COUNT + kbn)
    End Function

    ' ========================================================================== 
    ' 画面ロード：試合情報と登録済の速報を表示し、登録/修正モードを決める
    ' ========================================================================== 
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' The base load handling runs first, before this form fills its controls.
        MyBase.OnLoad(e)
        Me.Text = "大会速報の編集・印刷"

        Dim dt As DataTable
        Using svc As New SBE006CService
            ' Game info is read once. If no row comes back, _GameDate and the two team numbers
            ' keep whatever values they already had, and SetSokuhoData still runs with them.
            dt = svc.GetGameInfoList(_GameNo)
        End Using
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            _GameDate = dt.Rows(0)("試合日").ToString()
            ' Integer.Parse throws on an empty or non-numeric team number, and that ends the load
            ' before SetSokuhoData runs.
            _TeamNoS = Integer.Parse(dt.Rows(0)("先攻チーム番号").ToString())
            _TeamNoK = Integer.Parse(dt.Rows(0)("後攻チーム番号").ToString())
            lbl02.Value = dt.Rows(0)("チーム名").ToString()
            lbl04.Value = dt.Rows(0)("チーム名2").ToString()
        End If

        ' 勝/敗投手の選択肢（SBR008Service: 1 = ○, 2 = ●）
        Dim shohai As New DataTable
        ' ITEM is the text shown in the cell and VALUE is the code stored as 勝敗投手. The blank first
        ' row lets a pitcher carry no win/loss mark at all.
        shohai.Columns.Add("ITEM")
        shohai.Columns.Add("VALUE")
        shohai.Rows.Add("", "")
        shohai.Rows.Add("勝", "1")
        shohai.Rows.Add("敗", "2")
        spd02.SettingCells("SHOHAI").DataSource = shohai
        ' Only spd02 and spd07, the category-0 grid of each side, get a SHOHAI list. The second
        ' grid gets a Copy, so the two grids are not bound to the same DataTable instance.
        spd07.SettingCells("SHOHAI").DataSource = shohai.Copy

        ' Runs last because it needs _GameDate and both team numbers, which are filled above.
        SetSokuhoData()
    End Sub

    Private Sub SetSokuhoData()
        Using svc As New SBE006CService
            ' This overload has no team or category. Only its first row is read below, for the
            ' three texts and the totals. Whether it has any rows decides between Add mode and
            ' Modify mode.
            _SokuhoDt = svc.GetSokuhoData(_GameNo, _GameDate)
            For sk As Integer = 0 To 1
                For kbn As Integer = 0 To KBN_COUNT - 1
                    ' One query per side and category, ten in all. The team number follows the
                    ' side, and the category is passed through as the key.
                    Dim rows As DataTable = svc.GetSokuhoData(_GameNo, _GameDate, If(sk = 0, _TeamNoS, _TeamNoK), kbn)
                    Dim list As DataTable = NewRecordTable()
                    For Each r As DataRow In rows.Rows
                        ' Values follow NewRecordTable's column order. No and PLAYER_NM_DSP are
                        ' left blank here because SetRecords fills them.
                        list.Rows.Add("", r("勝敗投手").ToString(), r("選手名称").ToString(), "", r("背番号").ToString(), r("本数").ToString())
                    Next
                    SetRecords(SokuhoGrid(sk, kbn), list)
                Next
            Next
        End Using

        ' A one-row table with COL1..COL10 is imported into both spd01 and spd12. The empty row is
        ' added even when nothing is saved, so both grids still get a line to edit.
        Dim total As New DataTable
        For Each col As String In {"COL1", "COL2", "COL3", "COL4", "COL5", "COL6", "COL7", "COL8", "COL9", "COL10"}
            total.Columns.Add(col)
        Next
        total.Rows.Add(total.NewRow())

        If _SokuhoDt IsNot Nothing AndAlso _SokuhoDt.Rows.Count > 0 Then
            Dim r As DataRow = _SokuhoDt.Rows(0)
            txt01.Value = r("戦評タイトル").ToString()
            txt02.Value = r("戦評内容").ToString()
            txt03.Value = r("特記事項").ToString()
            Dim cols() As String = {"先安打", "先失策", "後安打", "後失策", "先勝数", "先敗数", "先分数", "後勝数", "後敗数", "後分数"}
            For i As Integer = 0 To cols.Length - 1
                ' Copies by position: cols(i) goes into column i, i.e. COL(i+1). So 先安打..後失策 fill
                ' COL1..COL4 and the six win/loss/draw counts fill COL5..COL10. GetSokuhoTable
                ' reads them back through the same mapping.
                total.Rows(0)(i) = r(cols(i)).ToString()
            Next
            ' Saved data puts the form in Modify mode. Add is disabled because a second save must
            ' go through SaveSokuho with replace set, which deletes the game's rows before
            ' inserting.
            Me.CrudMode = FxForm.CrudModeArgs.Modify
            btnAdd.Enabled = False
            btnModify.Enabled = True
            btnDelete.Enabled = True
        Else
            txt01.Value = String.Empty
            txt02.Value = String.Empty
            txt03.Value = String.Empty
            ' With nothing saved, only Add is offered. Modify and Delete stay off until a
            ' successful save calls this method again and finds rows.
            Me.CrudMode = FxForm.CrudModeArgs.Add
            btnAdd.Enabled = True
            btnModify.Enabled = False
            btnDelete.Enabled = False
        End If
        ' Both grids get the same values. GetSokuhoTable later takes COL1..COL4 from spd01 and
        ' COL5..COL10 from spd12, so each grid is the source of its own half.
        spd01.MappingProvider("Total").Import(total)
        spd12.MappingProvider("Total").Import(total)
    End Sub

    ''' <summary>一覧の1行: 選手名称(表示)には本数を添える</summary>
    Private Shared Function NewRecordTable() As DataTable
        ' Callers add rows positionally, so the values they pass must follow exactly this column
        ' order.
        Dim dt As New DataTable
        For Each col As String In {"No", "SHOHAI", "PLAYER_NM", "PLAYER_NM_DSP", "BACK_NO", "KAISU"}
            dt.Columns.Add(col)
        Next
        Return dt
    End Function

    Private Shared Function RecordsOf(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread) As DataTable
        ' Exports the grid's current rows through the "Sokuho" mapping. The handlers edit this
        ' table and write it back with SetRecords.
        Return spd.MappingProvider("Sokuho").ExportDataTable
    End Function

    Private Shared Sub SetRecords(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread, ByVal dt As DataTable)
        ' Renumbers every row 1..n on each call, so No stays contiguous after a row is added,
        ' removed or replaced.
        For i As Integer = 0 To dt.Rows.Count - 1
            dt.Rows(i)("No") = (i + 1).ToString()
            Dim kaisu As String = dt.Rows(i)("KAISU").ToString()
            ' A blank count or a count of 1 is hidden; any other count is appended in full-width
            ' parentheses. For example, PLAYER_NM "A" with KAISU "2" shows "A（2）", and KAISU "1"
            ' shows just "A".
            dt.Rows(i)("PLAYER_NM_DSP") = dt.Rows(i)("PLAYER_NM").ToString() & If(kaisu = "" OrElse kaisu = "1", "", "（" & kaisu & "）")
        Next
        ' Import replaces the whole grid content, so callers must pass the complete list, not only
        ' the rows they changed.
        spd.MappingProvider("Sokuho").Import(dt)
    End Sub

    ''' <summary>SBP002 に渡す、一覧に選択済の選手（選手名称・本数）</summary>
    Private Shared Function SelectedPlayers(ByVal records As DataTable) As DataTable
        ' Every grid row is passed to SBP002, including rows whose player name is still blank.
        Dim dt As New DataTable
        dt.Columns.Add("選手名称")
        dt.Columns.Add("本数")
        For Each r As DataRow In records.Rows
            dt.Rows.Add(r("PLAYER_NM").ToString(), r("KAISU").ToString())
        Next
        Return dt
    End Function

    ''' <summary>SBP002 の記録区分: 長打は本数あり(3)、投手・捕手は本数なし(1)</summary>
    Private Shared Function RecordKbnOf(ByVal kbn As Integer) As Integer
        ' Any kbn of 2 or more maps to 3, and anything lower maps to 1. For example, kbn 4 gives 3
        ' and kbn 1 gives 1.
        Return If(kbn >= 2, 3, 1)
    End Function

    ' ========================================================================== 
    ' 行追加
    ' ========================================================================== 
    Private Sub RowAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click, btn02.Click, btn03.Click, btn04.Click, btn05.Click, btn06.Click, btn07.Click, btn08.Click, btn09.Click, btn10.Click
        ' The buttons are listed in SokuhoGrid's order, so the clicked button's position decodes
        ' straight into side and category.
        Dim buttons() As NC.Fx.Windows.Forms.FxButton = {btn01, btn02, btn03, btn04, btn05, btn06, btn07, btn08, btn09, btn10}
        ' For example, btn08 is index 7: side 7 \ 5 = 1 and category 7 Mod 5 = 2, so the row goes
        ' into spd09.
        Dim idx As Integer = Array.IndexOf(buttons, sender)
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = SokuhoGrid(idx \ KBN_COUNT, idx Mod KBN_COUNT)
        Dim dt As DataTable = RecordsOf(spd)
        ' Appends an empty row that SetRecords numbers. Its blank name keeps it out of
        ' GetSokuhoTable until a player is filled in.
        dt.Rows.Add(dt.NewRow())
        SetRecords(spd, dt)
    End Sub

    ' ========================================================================== 
    ' 選択：チームの選手一覧（SBP002 一括設定）から選んだ選手で一覧を置き換える
    ' ========================================================================== 
    Private Sub Select_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn11.Click, btn12.Click, btn13.Click, btn14.Click, btn15.Click, btn16.Click, btn17.Click, btn18.Click, btn19.Click, btn20.Click
        Dim buttons() As NC.Fx.Windows.Forms.FxButton = {btn11, btn12, btn13, btn14, btn15, btn16, btn17, btn18, btn19, btn20}
        ' Same decoding as RowAdd_Click: btn11..btn20 map onto the ten grids in SokuhoGrid order.
        Dim idx As Integer = Array.IndexOf(buttons, sender)
        Dim sk As Integer = idx \ KBN_COUNT
        Dim kbn As Integer = idx Mod KBN_COUNT
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = SokuhoGrid(sk, kbn)
        Dim records As DataTable = RecordsOf(spd)

        Dim ret As DataTable
        ' Passes True here, where spd_CellClick passes False, along with the current selections.
        ' The result is read as a DataTable of chosen players.
        Using f As New SBP002(If(sk = 0, _TeamNoS, _TeamNoK).ToString(), RecordKbnOf(kbn), True, SelectedPlayers(records))
            f.ShowDialog(Me)
            ret = TryCast(f.ReturnValue, DataTable)
        End Using
        ' A cancelled dialog, or a result that is not a DataTable, leaves the grid unchanged.
        If ret Is Nothing Then Return

        Dim sorted As New List(Of DataRow)(ret.Rows.Cast(Of DataRow)())
        ' Sorts numerically by 設定順 using Val, so "10" comes after "9". Non-numeric values give 0
        ' and sort first.
        sorted.Sort(Function(a, b) Val(a("設定順").ToString()).CompareTo(Val(b("設定順").ToString())))

        Dim dt As DataTable = NewRecordTable()
        For Each r As DataRow In sorted
            ' 選び直した投手は、付けてあった勝/敗を残す
            Dim shohai As String = String.Empty
            ' Matches by player name against the grid as it was before replacement. If a name
            ' appears more than once, the last match's mark is kept.
            For Each old As DataRow In records.Rows
                If old("PLAYER_NM").ToString() = r("選手名").ToString() Then shohai = old("SHOHAI").ToString()
            Next
            ' Counts are taken only for categories 2–4. For pitchers and catchers KAISU stays
            ' blank, so no count is shown or saved.
            dt.Rows.Add("", shohai, r("選手名").ToString(), "", r("背番号").ToString(), If(kbn >= 2, r("回数").ToString(), ""))
        Next
        ' The returned list replaces the old one completely; players that SBP002 did not return
        ' are dropped from the grid.
        SetRecords(spd, dt)
    End Sub

    ' ========================================================================== 
    ' 一覧のボタン：検索（SBP002 で1人選ぶ）・削除（行を除く）
    ' ========================================================================== 
    Private Sub spd_CellClick(ByVal sender As Object, ByVal e As CellEventArgs) Handles spd02.CellClick, spd03.CellClick, spd04.CellClick, spd05.CellClick, spd06.CellClick, spd07.CellClick, spd08.CellClick, spd09.CellClick, spd10.CellClick, spd11.CellClick
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = DirectCast(sender, NC.Fx.Windows.Forms.FxSpread.FxSpread)
        ' Converts the sheet row into a record index by subtracting the title rows. Clicks in the
        ' title area give a negative index and are ignored.
        Dim record As Integer = e.Row - spd.TitleRowCount
        If record < 0 Then Return

        Dim buttonText As String = String.Empty
        ' Finds the button cell defined on the first data row in the clicked column and uses its
        ' caption as the action. A column without such a button leaves buttonText empty, so no
        ' case matches.
        For Each mc As MappingCell In spd.SettingCells
            If mc.Row = spd.TitleRowCount AndAlso mc.Column = e.Column AndAlso mc.ControlType = Spread.ControlType.Button Then buttonText = mc.Text
        Next

        Dim records As DataTable = RecordsOf(spd)
        ' Ignores clicks on sheet rows beyond the exported data.
        If record >= records.Rows.Count Then Return

        Select Case buttonText
            Case "削除"
                ' After the row is removed, SetRecords renumbers the rest; for example, deleting
                ' record 2 of 4 leaves Nos 1, 2, 3.
                records.Rows.RemoveAt(record)
                SetRecords(spd, records)

            Case "検索"
                Dim idx As Integer = 0
                ' Walks the flat index until it reaches the clicked grid. The Handles clause
                ' limits sender to spd02..spd11, so the grid is found within ten steps.
                While SokuhoGrid(idx \ KBN_COUNT, idx Mod KBN_COUNT) IsNot spd
                    idx += 1
                End While
                Dim kbn As Integer = idx Mod KBN_COUNT
                Dim ret As DataRow
                ' The third argument is False here, where Select_Click passes True, and the
                ' 1-based row number is passed as well. The result is read as a single DataRow.
                Using f As New SBP002(If(idx < KBN_COUNT, _TeamNoS, _TeamNoK).ToString(), RecordKbnOf(kbn), False, SelectedPlayers(records), record + 1)
                    f.ShowDialog(Me)
                    ret = TryCast(f.ReturnValue, DataRow)
                End Using
                If ret Is Nothing Then Return
                ' Only the clicked row is overwritten. SHOHAI is kept, and KAISU changes only for
                ' categories 2–4.
                records.Rows(record)("PLAYER_NM") = ret("選手名").ToString()
                records.Rows(record)("BACK_NO") = ret("背番号").ToString()
                If kbn >= 2 Then records.Rows(record)("KAISU") = ret("回数").ToString()
                SetRecords(spd, records)
        End Select
    End Sub

    ' ========================================================================== 
    ' 戦評内容編集（SBP003）・特記事項編集（SBP004）
    ' ========================================================================== 
    Private Sub btn21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn21.Click
        ' The dialog gets the current text. A Nothing return keeps txt02 as it was.
        Using f As New SBP003(txt02.Value)
            f.ShowDialog(Me)
            If f.ReturnValue IsNot Nothing Then txt02.Value = f.ReturnValue.ToString()
        End Using
    End Sub

    Private Sub btn22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn22.Click
        ' Same pattern as btn21_Click, for the txt03 text.
        Using f As New SBP004(txt03.Value)
            f.ShowDialog(Me)
            If f.ReturnValue IsNot Nothing Then txt03.Value = f.ReturnValue.ToString()
        End Using
    End Sub

    ' ========================================================================== 
    ' 画面の内容を速報の行にする（選手1人1行。選手がいなければ戦評等を持つ1行）
    ' ========================================================================== 
    Private Function GetSokuhoTable() As DataTable
        ' The column order fixes the positional Rows.Add below: its eight values fill 背番号..チーム番号,
        ' and the remaining columns are set per row in the loop further down.
        Dim dt As New DataTable
        For Each col As String In {"背番号", "選手名称", "勝敗投手", "区分", "表示順", "本数", "先攻後攻", "チーム番号", "試合番号", "試合日", _
                                   "戦評タイトル", "戦評内容", "特記事項", "先安打", "先失策", "後安打", "後失策", _
                                   "先勝数", "先敗数", "先分数", "後勝数", "後敗数", "後分数"}
            dt.Columns.Add(col)
        Next

        ' Hits and errors are read from spd01 and win/loss/draw counts from spd12, mirroring how
        ' SetSokuhoData imported them.
        Dim total As DataTable = spd01.MappingProvider("Total").ExportDataTable
        Dim wl As DataTable = spd12.MappingProvider("Total").ExportDataTable

        For sk As Integer = 0 To 1
            For kbn As Integer = 0 To KBN_COUNT - 1
                ' 表示順 restarts at 1 for each grid and counts only named rows. For example, rows
                ' named, blank, named get 1 and 2, with no gap.
                Dim order As Integer = 0
                For Each r As DataRow In RecordsOf(SokuhoGrid(sk, kbn)).Rows
                    ' Rows without a player name are not saved at all.
                    If r("PLAYER_NM").ToString() = "" Then Continue For
                    order += 1
                    ' For categories 2–4 an empty count is saved as "1", so KAISU "" becomes "1"
                    ' and "3" stays "3". Pitchers and catchers save an empty 本数.
                    Dim honsu As String = If(kbn >= 2, If(r("KAISU").ToString() = "", "1", r("KAISU").ToString()), "")
                    ' 勝敗投手 is saved only for category 0 (KBN_TOSHU). The other categories store an
                    ' empty value even if their SHOHAI column held something.
                    dt.Rows.Add(r("BACK_NO").ToString(), r("PLAYER_NM").ToString(), If(kbn = KBN_TOSHU, r("SHOHAI").ToString(), ""), _
                                kbn.ToString(), order.ToString(), honsu, sk.ToString(), If(sk = 0, _TeamNoS, _TeamNoK).ToString())
                Next
            Next
        Next
        ' With no named players at all, one row with empty player fields, side "0" and the first
        ' team number is added, so the texts and totals are still stored.
        If dt.Rows.Count = 0 Then
            dt.Rows.Add("", "", "", "", "", "", "0", _TeamNoS.ToString())
        End If

        ' The game keys, texts and totals are repeated on every row, which is why SetSokuhoData
        ' can read them from the first row it gets back.
        For Each r As DataRow In dt.Rows
            r("試合番号") = _GameNo.ToString()
            r("試合日") = _GameDate
            r("戦評タイトル") = txt01.Value
            r("戦評内容") = txt02.Value
            r("特記事項") = txt03.Value
            ' Reads row 0 of each exported table, which relies on the single row SetSokuhoData
            ' imported into both grids.
            r("先安打") = total.Rows(0)("COL1").ToString()
            r("先失策") = total.Rows(0)("COL2").ToString()
            r("後安打") = total.Rows(0)("COL3").ToString()
            r("後失策") = total.Rows(0)("COL4").ToString()
            r("先勝数") = wl.Rows(0)("COL5").ToString()
            r("先敗数") = wl.Rows(0)("COL6").ToString()
            r("先分数") = wl.Rows(0)("COL7").ToString()
            r("後勝数") = wl.Rows(0)("COL8").ToString()
            r("後敗数") = wl.Rows(0)("COL9").ToString()
            r("後分数") = wl.Rows(0)("COL10").ToString()
        Next
        Return dt
    End Function

    ' ========================================================================== 
    ' 登録・更新・削除
    ' ========================================================================== 
    Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
        ' A plain insert with no delete before it. The Add button is enabled only when the load
        ' found no saved rows.
        SaveSokuho("Q0001", "E9011", False)
    End Sub

    Private Sub btnModify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnModify.Click
        ' Modify replaces the game's rows: a delete and then an insert inside one transaction.
        SaveSokuho("Q0002", "E9012", True)
    End Sub

    Private Sub SaveSokuho(ByVal confirmId As String, ByVal errorId As String, ByVal replace As Boolean)
        ' Clears earlier error highlighting, so only errors from this check stay marked.
        Body.ClearColor()
        ' The input check and the confirmation both come before any database work; if either
        ' fails, nothing is written.
        If Not Body.Verify(FxBodyMoveEventArgs.Empty) Then Exit Sub
        If MessageProvider(confirmId).Show() = DialogResult.Cancel Then Exit Sub

        ' The rows are built from the grids before the transaction begins.
        Dim dt As DataTable = GetSokuhoTable()
        If Not Transaction Is Nothing Then Transaction.BeginTransaction()
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE006CService
                ' 速報は試合ごとに全行を入れ替える
                If replace Then svc.delete(_GameNo, _GameDate, Transaction)
                ' The insert runs even when the delete found nothing to remove.
                svc.insert(dt, Transaction)
            End Using
            Me.Cursor = Cursors.Default
            ' After the commit, SetSokuhoData reloads from storage, which also switches the
            ' buttons to Modify mode.
            Transaction.Commit()
            SetSokuhoData()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' The error message is shown before the rollback runs.
            MessageProvider(errorId, ex.Message).Show()
            If Not Transaction Is Nothing Then Transaction.Rollback()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        ' Only a confirmation is asked; there is no input check because nothing is written apart
        ' from the delete.
        If MessageProvider("Q0004").Show() = DialogResult.Cancel Then Exit Sub

        If Not Transaction Is Nothing Then Transaction.BeginTransaction()
        Me.Cursor = Cursors.WaitCursor
        Try
            Using svc As New SBE006CService
                svc.delete(_GameNo, _GameDate, Transaction)
            End Using
            Me.Cursor = Cursors.Default
            Transaction.Commit()
            ' The reload finds no rows, so the form returns to Add mode with empty texts and an
            ' empty totals row.
            SetSokuhoData()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MessageProvider("E9013", ex.Message).Show()
            If Not Transaction Is Nothing Then Transaction.Rollback()
        End Try
    End Sub

    ' ========================================================================== 
    ' 印刷（SBR008Report）・終了
    ' ========================================================================== 
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Using svc As New SBR008Service
            ' Only the game number is passed, so unsaved edits in the grids are not handed to the
            ' report.
            svc.PrintReport(_GameNo)
        End Using
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()
    End Sub

    Private Sub SBE006C_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Hands this form's buttons to the shared key handler in fixed argument slots; Nothing
        ' fills the slots this form does not use.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, btnPrint, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnAdd, btnModify, btnDelete, btnBack)
    End Sub

End Class
