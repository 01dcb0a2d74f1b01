Partial Public Class SBE006A
    Inherits NCCommonLib.AbsInputForm

    ' ========================================================================== 
    ' コンストラクタ（試合番号）
    ' ========================================================================== 
    Public Sub New(ByVal gameNo As Integer)
        InitializeComponent()
        ' OnLoad reads _GameNo for every lookup, so it is stored here before the form loads. The
        ' Transaction created here is the object that the add, modify and delete handlers begin,
        ' commit and roll back.
        _GameNo = gameNo
        Transaction = New FxTransaction
    End Sub

    ' ========================================================================== 
    ' 画面ロード：試合情報と登録済の打順表の有無から登録/修正モードを決める
    ' ========================================================================== 
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Me.Text = "打順表の編集・印刷"

        Dim dt As DataTable
        Using svc As New SBE006AService
            dt = svc.GetGameInfoList(_GameNo)
        End Using
        ' If the game query returns no row, _GameDate, the two team numbers and the team labels
        ' are left unchanged, and the lineup reads below use whatever values they already hold.
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            _GameDate = dt.Rows(0)("試合日").ToString()
            ' Integer.Parse throws when the column is empty or not numeric, and nothing here
            ' catches it.
            _TeamNoS = Integer.Parse(dt.Rows(0)("先攻チーム番号").ToString())
            _TeamNoK = Integer.Parse(dt.Rows(0)("後攻チーム番号").ToString())
            lbl02.Text = dt.Rows(0)("チーム名").ToString()
            lbl06.Text = dt.Rows(0)("チーム名2").ToString()
        End If
        ' Ｔ打順表 holds 30 player slots per team (背番号１..３０).
        _TeamMaxCnt = 30

        Dim dtDajyun As DataTable
        Dim dtDajyunK As DataTable
        Using svc As New SBE006AService
            ' Both lineups are read with the same game number and date. Each team number is passed
            ' to DajyunRows only to be stamped onto the rows it builds.
            dtDajyun = svc.GetDajyunS(_GameNo, _GameDate)
            dtDajyunK = svc.GetDajyunK(_GameNo, _GameDate)
        End Using
        ' 先発は１０行、控えは登録済の選手だけを表示する
        spd01.MappingProvider("SENPATSU").Import(DajyunRows(dtDajyun, _TeamNoS, 1, _SenpatsuNin))
        ' The reserve range starts at the slot after the last starter and runs to _TeamMaxCnt, so
        ' starters and reserves never share a slot number.
        spd02.MappingProvider("HIKAE").Import(DajyunRows(dtDajyun, _TeamNoS, _SenpatsuNin + 1, _TeamMaxCnt))
        spd03.MappingProvider("SENPATSU").Import(DajyunRows(dtDajyunK, _TeamNoK, 1, _SenpatsuNin))
        spd04.MappingProvider("HIKAE").Import(DajyunRows(dtDajyunK, _TeamNoK, _SenpatsuNin + 1, _TeamMaxCnt))
        ' Only the 先攻 read decides between Modify and Add mode. A lineup saved only for the 後攻
        ' team still opens the screen in Add mode.
        If dtDajyun IsNot Nothing AndAlso dtDajyun.Rows.Count > 0 Then
            Me.CrudMode = FxForm.CrudModeArgs.Modify
            btnAdd.Enabled = False
            btnModify.Enabled = True
            btnDelete.Enabled = True
            ' The snapshots are exported from the spreads after import, not taken from the query.
            ' They therefore have exactly the shape that the print check in Modify mode exports
            ' and compares against them.
            _DajyunSSDt = Me.spd01.MappingProvider("SENPATSU").ExportDataTable
            _DajyunHSDt = Me.spd02.MappingProvider("HIKAE").ExportDataTable
            _DajyunSKDt = Me.spd03.MappingProvider("SENPATSU").ExportDataTable
            _DajyunHKDt = Me.spd04.MappingProvider("HIKAE").ExportDataTable
        Else
            Me.CrudMode = FxForm.CrudModeArgs.Add
            btnAdd.Enabled = True
            btnModify.Enabled = False
            btnDelete.Enabled = False
        End If
        ' Setting the first entry enables the score card buttons through
        ' Cmb001_SelectedIndexChanged, but only if the index actually changes.
        Cmb001.SelectedIndex = 0
    End Sub

    ' ========================================================================== 
    ' 登録済の打順（１行に３０人分）から番号 fromNo～toNo の選手を１人１行の表にする
    ' （先発は空でも行を作る。控えは選手の入った番号だけ）
    ' ========================================================================== 
    Private Function DajyunRows(ByVal dt As DataTable, ByVal teamNo As Integer, ByVal fromNo As Integer, ByVal toNo As Integer) As DataTable
        Dim ret As New DataTable
        For Each nm As String In {"位置１", "背番号１", "氏名１", "仮名１", "打方１", "ＩＤ１", "通算成績番号１", "チーム番号"}
            ret.Columns.Add(nm)
        Next
        ' When fromNo is greater than toNo, for example (1, 0) in the 読込 handler, the loop does
        ' not run and only the empty column schema is returned.
        For i As Integer = fromNo To toNo
            Dim r As DataRow = ret.NewRow()
            r("チーム番号") = teamNo
            For Each c As DataColumn In ret.Columns
                ' For slot i, the trailing full-width １ is removed and i is appended in full-width
                ' digits. For example, 氏名１ at slot 12 becomes 氏名１２, and チーム番号 becomes チーム番号１２,
                ' which replaces teamNo only if that column exists.
                Dim col As String = c.ColumnName.TrimEnd("１"c) & StrConv(i.ToString(), VbStrConv.Wide)
                ' Only the first row of the lineup table is read. If the table is Nothing, empty
                ' or lacks the column, the cell keeps its default: DBNull, or teamNo for チーム番号.
                If dt IsNot Nothing AndAlso dt.Rows.Count > 0 AndAlso dt.Columns.Contains(col) Then r(c) = dt.Rows(0)(col)
            Next
            ' Starter slots always get a row, even when blank. A later slot is kept only when its
            ' 氏名 or 背番号 is non-blank after trimming; DBNull gives an empty string here, so unset
            ' slots are dropped.
            If i <= _SenpatsuNin OrElse r("氏名１").ToString().Trim() <> "" OrElse r("背番号１").ToString().Trim() <> "" Then ret.Rows.Add(r)
        Next
        Return ret
    End Function

    ' ========================================================================== 
    ' 読込：チームの選手（先発に入っていない選手）を控えに読み込む
    ' ========================================================================== 
    Private Sub btn02btn04_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn02.Click, btn04.Click
        ' btn02 selects the 先攻 team and its grids. Every other sender, which here is btn04,
        ' selects the 後攻 team.
        Dim teamNo As Integer = If(sender Is btn02, _TeamNoS, _TeamNoK)
        Dim spdSenpatsu As NC.Fx.Windows.Forms.FxSpread.FxSpread = If(sender Is btn02, spd01, spd03)
        Dim dt As DataTable
        Using svc As New SBE006AService
            dt = svc.GetPlayerList(teamNo, "背番号")
        End Using
        ' The starters come from the spread, not the database, so unsaved starter edits already
        ' exclude those players.
        Dim starters As DataTable = spdSenpatsu.MappingProvider("SENPATSU").ExportDataTable
        Dim hikae As DataTable = DajyunRows(Nothing, teamNo, 1, 0)
        For Each r As DataRow In dt.Rows
            ' A player is skipped when any starter has the same 背番号 text. Single quotes are
            ' doubled so the value stays valid inside the Select filter.
            If starters.Select("背番号１ = '" & r("背番号").ToString().Replace("'", "''") & "'").Length > 0 Then Continue For
            ' The values follow the schema order of DajyunRows. 位置 is left empty for every loaded
            ' reserve.
            hikae.Rows.Add(Nothing, r("背番号"), r("選手名"), r("仮名"), r("打方"), r("ＩＤ"), r("通算成績番号"), r("チーム番号"))
        Next
        Dim spdHikae As NC.Fx.Windows.Forms.FxSpread.FxSpread = If(sender Is btn02, spd02, spd04)
        ' The reserves are rebuilt from the team list alone; rows already in the grid are not
        ' merged in.
        spdHikae.MappingProvider("HIKAE").Import(hikae)
    End Sub

    ' ========================================================================== 
    ' 行追加：控えに空の行を１行加える
    ' ========================================================================== 
    Private Sub btn03btn05_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btn03.Click, btn05.Click
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = If(sender Is btn03, spd02, spd04)
        ' A row is added by a round trip: export to a DataTable, append a blank row, then import
        ' the table again.
        Dim dt As DataTable = spd.MappingProvider("HIKAE").ExportDataTable
        dt.Rows.Add(dt.NewRow())
        spd.MappingProvider("HIKAE").Import(dt)
    End Sub

    ' ========================================================================== 
    ' 明細のボタン：検索（SBP001 で選んだ選手を入れる）、クリア（先発の行を空に）、削除（控えの行を除く）
    ' ========================================================================== 
    Private Sub spd_CellClick(ByVal sender As Object, ByVal e As CellEventArgs) Handles spd01.CellClick, spd02.CellClick, spd03.CellClick, spd04.CellClick
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = DirectCast(sender, NC.Fx.Windows.Forms.FxSpread.FxSpread)
        ' Row 0 of each grid is its title, so the record index is one less than the clicked row,
        ' and clicks on the title row do nothing.
        Dim rec As Integer = e.Row - 1
        If rec < 0 Then Return
        ' The action is picked by the caption of the clicked cell, so only cells showing one of
        ' these three texts respond.
        If spd.Cells(e.Row, e.Column).Value.ToString() = "検索" Then
            ' The picker receives the team number as text: 先攻 for spd01 and spd02, 後攻 for the
            ' other two grids.
            Using oframe As New SBP001(If(spd Is spd01 OrElse spd Is spd02, _TeamNoS, _TeamNoK).ToString())
                oframe.ShowDialog(Me)
                ' A Nothing return value means the dialog was closed without a choice, and the row
                ' is left as it was.
                If oframe.ReturnValue Is Nothing Then Return
                SetPlayer(spd, rec, DirectCast(oframe.ReturnValue, DataRow))
            End Using
        ElseIf spd.Cells(e.Row, e.Column).Value.ToString() = "クリア" Then
            SetPlayer(spd, rec, Nothing)
        ElseIf spd.Cells(e.Row, e.Column).Value.ToString() = "削除" Then
            ' 削除 works through the HIKAE mapping, so it acts on the reserve grids and removes the
            ' record at index rec.
            Dim dt As DataTable = spd.MappingProvider("HIKAE").ExportDataTable
            dt.Rows.RemoveAt(rec)
            spd.MappingProvider("HIKAE").Import(dt)
        End If
    End Sub

    ''' <summary>
    ''' SetPlayer copies six columns of the picker's DataRow into the named cells of row rec. A
    ''' Nothing row writes empty strings to the same six cells, and 位置 is never touched.
    ''' </summary>
    Private Sub SetPlayer(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread, ByVal rec As Integer, ByVal dr As DataRow)
        spd.Cells(rec, "BACK_NO").Value = If(dr Is Nothing, "", dr("背番号").ToString())
        spd.Cells(rec, "PLAYER_NM").Value = If(dr Is Nothing, "", dr("選手名").ToString())
        spd.Cells(rec, "PLAYER_NMK").Value = If(dr Is Nothing, "", dr("仮名").ToString())
        spd.Cells(rec, "DAHO").Value = If(dr Is Nothing, "", dr("打方").ToString())
        spd.Cells(rec, "ID").Value = If(dr Is Nothing, "", dr("ＩＤ").ToString())
        spd.Cells(rec, "SEISEKI_NO").Value = If(dr Is Nothing, "", dr("通算成績番号").ToString())
    End Sub

    ' ========================================================================== 
    ' 先発・控えのスプレッドに選手（背番号・氏名）が一人もいなければ False
    ' （印刷の呼出し元：すべてnullの場合＝Falseの場合は出力できない）
    ' ========================================================================== 
    Private Function IsSpreadNull(ByVal spdSenpatsu As NC.Fx.Windows.Forms.FxSpread.FxSpread, ByVal spdHikae As NC.Fx.Windows.Forms.FxSpread.FxSpread) As Boolean
        ' 先発: 背番号 column 2, 氏名 column 4 / 控え: 背番号 column 1, 氏名 column 3 (row 0 is the title).
        For i As Integer = 1 To spdSenpatsu.Rows.Count - 1
            ' The function returns True at the first data row that has a 背番号 or a 氏名. For example,
            ' a team whose only entry is one reserve's 背番号 passes this loop and returns True from
            ' the second loop.
            If spdSenpatsu.Cells(i, 2).Value.ToString.Trim <> "" OrElse spdSenpatsu.Cells(i, 4).Value.ToString.Trim <> "" Then
                Return True
            End If
        Next
        For i As Integer = 1 To spdHikae.Rows.Count - 1
            If spdHikae.Cells(i, 1).Value.ToString.Trim <> "" OrElse spdHikae.Cells(i, 3).Value.ToString.Trim <> "" Then
                Return True
            End If
        Next
        ' The result is False only when every data row of both grids is blank in both checked
        ' columns, and btnPrint then refuses to print.
        Return False
    End Function

End Class
