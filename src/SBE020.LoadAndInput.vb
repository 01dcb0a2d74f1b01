Partial Public Class SBE020
    Inherits NCCommonLib.AbsInputForm

    ' 先攻後攻フラグ / 表裏: 1 先攻（表）, 2 後攻（裏）
    Private Const SIDE_F As Integer = 1
    ''' <summary>
    ''' These values are written as 先攻後攻フラグ and 表裏 and compared with the SIDE column of the result
    ''' list, so the stored rows and the tabs must agree on 1 and 2.
    ''' </summary>
    Private Const SIDE_P As Integer = 2
    ' 守備位置（リアルタイム成績種別.位置 と同じ番号）
    Private Shared ReadOnly POSITIONS() As String = {"投", "捕", "一", "二", "三", "遊", "左", "中", "右"}

    ' ========================================================================== 
    ' コンストラクタ（試合番号）
    ' ========================================================================== 
    Public Sub New(ByVal gameNo As Integer)
        InitializeComponent()
        ' GameNo is the key for every service call and report on this form.
        Me.GameNo = gameNo
    End Sub

    ' ========================================================================== 
    ' 画面ロード：試合情報、両チームの打者・投手、成績一覧、コンボ
    ' ========================================================================== 
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        ' The base load handling runs before this form fills its controls.
        MyBase.OnLoad(e)
        Me.Text = "リアルタイム入力"

        Using svc As New SBE020Service
            ' If no game row comes back, the team numbers, names and scores keep their earlier
            ' values, and the lists below are loaded with them.
            Dim game As DataTable = svc.Get_GameInfo(GameNo)
            If game IsNot Nothing AndAlso game.Rows.Count > 0 Then
                Dim r As DataRow = game.Rows(0)
                ' CInt throws on an empty or DBNull team number, which ends the load before any
                ' list is filled.
                FteamNo = CInt(r("先攻チーム番号"))
                PteamNo = CInt(r("後攻チーム番号"))
                txtFTeamNM.Value = r("チーム名").ToString()
                txtPTeamNM.Value = r("チーム名2").ToString()
                txtFTeamScore.Value = r("先合計").ToString()
                txtPTeamScore.Value = r("後合計").ToString()
                kaijyo = r("球場名").ToString()
                GameDay = r("試合日").ToString()
            End If
            ' Only the first row's 大会名 is shown.
            Dim taikai As DataTable = svc.GetTourokujyo()
            If taikai IsNot Nothing AndAlso taikai.Rows.Count > 0 Then txtConve.Value = taikai.Rows(0)("大会名").ToString()
        End Using
        ' The batter and pitcher panels of each tab start out showing the team name of their side.
        txtFBatter.Value = txtFTeamNM.Value
        txtFPitcher.Value = txtFTeamNM.Value
        txtPBatter.Value = txtPTeamNM.Value
        txtPPitcher.Value = txtPTeamNM.Value

        ' コンボ
        Dim numbers = Function(first As Integer, last As Integer) As String()
                          Dim list As New List(Of String)
                          For i As Integer = first To last
                              list.Add(i.ToString())
                          Next
                          Return list.ToArray()
                      End Function
        CMB_BatterOrder.Items.AddRange(numbers(1, 15))
        CMB_PircherOrder.Items.AddRange(numbers(1, 10))
        cmbInning2.Items.AddRange(numbers(1, 14))
        cmbBatter2.Items.AddRange(numbers(1, 30))
        cmbScore.Items.AddRange(numbers(0, 4))
        cmbPInning2.Items.AddRange(numbers(0, 20))
        ' cmbPInning2 offers 0–20 and cmbPInning3 offers 0–2. PitcherRow stores them separately as
        ' 投球回数 and 投球n.
        cmbPInning3.Items.AddRange(numbers(0, 2))
        ' All five combos use the same position list. Only cmbResult1 gets "0" for its blank
        ' entry, so a blank result position is stored as 0, while a blank player position is
        ' stored as an empty string.
        For Each cmb As FxComboBox In {CMB_POSI1, CMB_POSI2, CMB_POSI3, CMB_POSI4, cmbResult1}
            cmb.DisplayMember = "NAME"
            cmb.ValueMember = "POSI"
            cmb.DataSource = PositionTable(If(cmb Is cmbResult1, "0", ""))
        Next
        ' The later position combos start disabled. CMB_POSI_SelectedIndexChanged enables each one
        ' once the combo before it has a value.
        CMB_POSI2.Enabled = False
        CMB_POSI3.Enabled = False
        CMB_POSI4.Enabled = False
        ' The first type is selected by default. If this changes the state,
        ' rdoBattingTyp_CheckedChanged sets BType to 1 and rebuilds the result choices.
        rdoBattingTyp1.Checked = True

        ' The lists are loaded before ClearBatterRecord, because SetNextBatter counts rows of the
        ' result list.
        SetBatterList(SIDE_F)
        SetBatterList(SIDE_P)
        SetPitcherList(SIDE_F)
        SetPitcherList(SIDE_P)
        SetResultList()
        ClearBatterRecord()
    End Sub

    ''' <summary>守備位置の選択肢（値 = 位置番号、空欄の値 = blankPosi：成績の位置 0 はその他）</summary>
    Private Shared Function PositionTable(ByVal blankPosi As String) As DataTable
        ' The stored value is the POSITIONS index plus one, so 投 is "1" and 右 is "9". The blank
        ' first entry carries blankPosi.
        Dim dt As New DataTable
        dt.Columns.Add("NAME")
        dt.Columns.Add("POSI")
        dt.Rows.Add("", blankPosi)
        For i As Integer = 0 To POSITIONS.Length - 1
            dt.Rows.Add(POSITIONS(i), (i + 1).ToString())
        Next
        Return dt
    End Function

    ' -------------------------------------------------------------------------- 
    ' 表示中のタブ（先攻/後攻）
    ' -------------------------------------------------------------------------- 
    Private ReadOnly Property CurrentSide As Integer
        Get
            ' Any tab other than TabPage2 counts as the first side.
            Return If(TabControl1.SelectedTab Is TabPage2, SIDE_P, SIDE_F)
        End Get
    End Property

    Private Function TeamOf(ByVal side As Integer) As Integer
        ' Any side value other than SIDE_P maps to the first team.
        Return If(side = SIDE_P, PteamNo, FteamNo)
    End Function

    Private Function BatterGrid(ByVal side As Integer) As NC.Fx.Windows.Forms.FxSpread.FxSpread
        Return If(side = SIDE_P, spdPBatter, spdFBatter)
    End Function

    Private Function PitcherGrid(ByVal side As Integer) As NC.Fx.Windows.Forms.FxSpread.FxSpread
        Return If(side = SIDE_P, spdPPitcher, spdFPitcher)
    End Function

    ''' <summary>
    ''' Columns added by name only are String columns, so integers passed to Rows.Add are stored as
    ''' text.
    ''' </summary>
    Private Shared Function NewTable(ByVal ParamArray names() As String) As DataTable
        Dim dt As New DataTable
        For Each n As String In names
            dt.Columns.Add(n)
        Next
        Return dt
    End Function

    Private Shared Function IsOn(ByVal v As Object) As Boolean
        ' Compares with "True", ignoring case. Nothing, DBNull (whose text is empty) and any other
        ' text count as off.
        Return String.Equals(If(v Is Nothing, "", v.ToString()), "True", StringComparison.OrdinalIgnoreCase)
    End Function

    ''' <summary>
    ''' Keeps only the text before the first "/" and parses it; empty, Nothing or unparsable input
    ''' gives 0. For example, "5/2" gives 5, "" gives 0 and "x" gives 0.
    ''' </summary>
    Private Shared Function NumOf(ByVal s As Object) As Integer
        Dim n As Integer
        Dim text As String = If(s Is Nothing, "", s.ToString())
        If text.Contains("/") Then text = text.Substring(0, text.IndexOf("/"))
        If Integer.TryParse(text, n) Then Return n
        Return 0
    End Function

    ' ========================================================================== 
    ' 打者一覧（リアルタイム打者、未登録なら打順表から）
    ' ========================================================================== 
    Private Shared Function BatterTable() As DataTable
        ' Column order matches the positional Rows.Add calls in SetBatterList.
        Return NewTable("SELECT", "ROW_NUM", "ORDER", "STARTING", "PLAYER_NM", "PLAYER_NUM", "BATTING_AVE", "POSI_1", "POSI_2", "POSI_3", "POSI_4")
    End Function

    Private Sub SetBatterList(ByVal side As Integer)
        Dim list As DataTable = BatterTable()
        Using svc As New SBE020Service
            ' Saved realtime batters take priority. The lineup table is used only when this team
            ' has none saved for the game.
            Dim dt As DataTable = svc.GetBatterRealTime(GameNo, TeamOf(side))
            If dt.Rows.Count > 0 Then
                For Each r As DataRow In dt.Rows
                    ' ROW_NUM is the running 1-based row position, set separately from the batting
                    ' order in 打順.
                    list.Rows.Add("False", list.Rows.Count + 1, r("打順"), r("先発フラグ"), r("選手名"), r("背番号"), r("通算打率"), _
                                  r("守備位置1"), r("守備位置2"), r("守備位置3"), r("守備位置4"))
                Next
            Else
                ' The lineup source depends on the side. Only its first row is read; it holds up
                ' to 30 numbered slots.
                Dim order As DataTable = If(side = SIDE_P, svc.GetPBatterInfo(GameNo), svc.GetFBatterInfo(GameNo))
                If order IsNot Nothing AndAlso order.Rows.Count > 0 Then
                    Dim r As DataRow = order.Rows(0)
                    For i As Integer = 1 To 30
                        ' The slot columns are named with full-width digits, so the number is
                        ' widened first: 3 becomes "３" and 12 becomes "１２".
                        Dim no As String = StrConv(i.ToString(), VbStrConv.Wide)
                        ' Slots without a back number are skipped, so gaps in the lineup leave no
                        ' empty rows.
                        If r("背番号" & no).ToString() = "" Then Continue For
                        ' Only slots 1–10 read a position. Slots 1–9 also get their slot as
                        ' batting order and are marked starters, while later slots get no order
                        ' and STARTING "False".
                        Dim posi As String = If(i <= 10, r("位置" & no).ToString(), "")
                        list.Rows.Add("False", list.Rows.Count + 1, If(i <= 9, i.ToString(), ""), If(i <= 9, "True", "False"), _
                                      r("氏名" & no), r("背番号" & no), "", posi, "", "", "")
                    Next
                End If
            End If
        End Using
        ' Import replaces the grid content with the rebuilt list.
        BatterGrid(side).MappingProvider("Batter").Import(list)
    End Sub

    ''' <summary>一覧の打者をリアルタイム打者へ書き込む（チーム・先攻後攻ごとに入れ替え）</summary>
    Private Sub SaveBatterList(ByVal side As Integer)
        ' Reads the grid as currently shown, so on-screen edits are what get written.
        Dim list As DataTable = BatterGrid(side).MappingProvider("Batter").ExportDataTable
        Using svc As New SBE020Service
            ' Deletes this team's batters for the game and side, then inserts the grid rows. The
            ' grid becomes the whole stored list, and rows removed from it disappear from storage.
            svc.DelBatter(GameNo, TeamOf(side), side)
            For Each r As DataRow In list.Rows
                ' Rows without a back number are not saved.
                If r("PLAYER_NUM").ToString() = "" Then Continue For
                Dim dt As DataTable = NewTable("試合番号", "チーム番号", "背番号", "守備位置1", "守備位置2", "守備位置3", "守備位置4", _
                                               "選手名", "先発フラグ", "打順", "先攻後攻フラグ")
                ' STARTING is written as "True" or "False" through IsOn, whatever text the grid
                ' held.
                dt.Rows.Add(GameNo, TeamOf(side), r("PLAYER_NUM"), r("POSI_1"), r("POSI_2"), r("POSI_3"), r("POSI_4"), _
                            r("PLAYER_NM"), If(IsOn(r("STARTING")), "True", "False"), r("ORDER"), side)
                ' One insert per row, each with its own one-row table.
                svc.InsBatter(dt)
            Next
        End Using
    End Sub

    ' ========================================================================== 
    ' 投手一覧（リアルタイム投手）
    ' ========================================================================== 
    Private Sub SetPitcherList(ByVal side As Integer)
        Dim list As DataTable = NewTable("SELECT", "ORDER", "PLAYER_NM", "PLAYER_NUM", "INNING", "INNING_n", "GOAL", "SELF_GOAL", "UNFAIR", "WILD", "PITCHING_AVE")
        Using svc As New SBE020Service
            ' Rows are shown in the order the service returns them. FieldingPitcher treats the
            ' last row of the same query as the pitcher currently on the mound.
            For Each r As DataRow In svc.GetPitcherRecord(GameNo, TeamOf(side)).Rows
                ' PITCHING_AVE is left blank.
                list.Rows.Add("False", r("登板順"), r("選手名"), r("背番号"), r("投球回数"), r("投球n"), r("失点"), r("自責点"), r("不正投球"), r("暴投"), "")
            Next
        End Using
        PitcherGrid(side).MappingProvider("Pitcher").Import(list)
    End Sub

    ''' <summary>投手成績の入力欄からリアルタイム投手の1行を作る</summary>
    Private Function PitcherRow(ByVal side As Integer) As DataTable
        Dim dt As DataTable = NewTable("試合番号", "チーム番号", "登板順", "背番号", "投手名", "投球回数", "投球n", "失点", "自責点", "不正投球", "暴投")
        ' The counts go through NumOf, so blanks and text become 0. 登板順 is taken as typed in
        ' CMB_PircherOrder.
        dt.Rows.Add(GameNo, TeamOf(side), CMB_PircherOrder.Text, txtPitcherNUM.Value, txtPitcherNM.Value, _
                    NumOf(cmbPInning2.Text), NumOf(cmbPInning3.Text), NumOf(txtGoal.Value), NumOf(txtSelfGoal.Value), _
                    NumOf(txtBork.Value), NumOf(txtWild.Value))
        Return dt
    End Function

    ' ========================================================================== 
    ' 成績一覧（リアルタイム結果）
    ' ========================================================================== 
    Private Sub SetResultList()
        Dim list As DataTable = NewTable("NO", "INNING", "ORDER", "BATTER_NM", "BATTER_NUM", "RESULT", "GOAL", "PITCHER_NM", "PITCHER_NUM", _
                                         "BATTING_TYPE", "RESULT_POSI", "SIDE", "TEAM_NO", "INNING_NO")
        Using svc As New SBE020Service
            For Each r As DataRow In svc.GetBatterRecord(GameNo).Rows
                ' INNING_NO is the number before the first space in イニング: a value "3 X" gives 3,
                ' and text that does not start with a number gives 0. SetNextBatter and editing
                ' compare against this column.
                list.Rows.Add(r("ナンバー"), r("イニング"), r("打順"), r("打者名"), r("打者背番号"), r("成績"), r("打点"), r("投手名"), _
                              r("投手背番号"), r("成績種別"), r("成績ポジション"), r("表裏"), r("チーム番号"), NumOf(r("イニング").ToString().Split(" "c)(0)))
            Next
        End Using
        ' Import replaces the result grid with the freshly read list.
        spdResult.MappingProvider("Result").Import(list)
    End Sub

    Private Sub ClearBatterRecord()
        ' Returns the input area to new-record mode: with NewUpdateFlg set, the next save gets a
        ' new NO.
        NewUpdateFlg = True
        BatterRecordNO = 0
        spdResult.SelectOff()
        cmbResult1.SelectedIndex = -1
        cmbResult2.SelectedIndex = -1
        cmbScore.Text = "0"
        ' On the first call no inning is selected, so index 0 is chosen; that raises
        ' cmbInning2_SelectedIndexChanged, which calls SetNextBatter because NewUpdateFlg is set.
        ' Otherwise SetNextBatter is called directly.
        If cmbInning2.SelectedIndex < 0 Then cmbInning2.SelectedIndex = 0 Else SetNextBatter()
    End Sub

    ''' <summary>選んだイニングの次の打席（n人目）</summary>
    Private Sub SetNextBatter()
        Dim count As Integer = 0
        Dim list As DataTable = spdResult.MappingProvider("Result").ExportDataTable
        For Each r As DataRow In list.Rows
            ' Counts results already entered for the chosen inning on the current tab's side,
            ' comparing both values as text.
            If r("INNING_NO").ToString() = cmbInning2.Text AndAlso r("SIDE").ToString() = CurrentSide.ToString() Then count += 1
        Next
        ' Proposes the next batter count; for example, two results in inning 3 for side 1 give
        ' "3".
        cmbBatter2.Text = (count + 1).ToString()
    End Sub

    ''' <summary>守っているチームの最後に登板した投手（背番号, 選手名）</summary>
    Private Function FieldingPitcher() As String()
        Using svc As New SBE020Service
            ' The fielding team is the other tab's team: the first tab reads the second team's
            ' pitchers, and the second tab reads the first team's.
            Dim dt As DataTable = svc.GetPitcherRecord(GameNo, TeamOf(If(CurrentSide = SIDE_F, SIDE_P, SIDE_F)))
            ' With no pitcher recorded yet, an empty number and name are returned and saved with
            ' the result.
            If dt.Rows.Count = 0 Then Return New String() {"", ""}
            ' The last returned row is taken as the current pitcher.
            Dim r As DataRow = dt.Rows(dt.Rows.Count - 1)
            Return New String() {r("背番号").ToString(), r("選手名").ToString()}
        End Using
    End Function

    ' ========================================================================== 
    ' 選手の検索（チーム + 背番号）
    ' ========================================================================== 
    Private Function SearchPlayer(ByVal backNo As String, ByVal nameBox As FxTextBox) As Boolean
        ' The name is cleared first, so a failed lookup never leaves the previous player's name in
        ' place.
        nameBox.Value = ""
        If backNo = "" Then Return False
        Dim dt As DataTable
        Using svc As New SBE006AService
            ' Looks the player up in the current tab's team.
            dt = svc.GetPlayer(TeamOf(CurrentSide), backNo)
        End Using
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Me.MessageProvider("E0081", "背番号" & backNo & "の選手は登録されていません。").Show()
            Return False
        End If
        ' Uses the first matching row's 選手名.
        nameBox.Value = dt.Rows(0)("選手名").ToString()
        Return True
    End Function

    Private Sub btnBatterSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBatterSearch.Click
        SearchPlayer(txtBatterNUM.Value, txtBatterNM)
    End Sub

    Private Sub btnPitcherSearch_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPitcherSearch.Click
        SearchPlayer(txtPitcherNUM.Value, txtPitcherNM)
    End Sub

    Private Sub txtBatterNUM_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtBatterNUM.TextChanged
        ' Any change to the number clears the name, so the update handlers look the player up
        ' again before saving.
        txtBatterNM.Value = ""
    End Sub

    Private Sub txtPitcherNUM_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles txtPitcherNUM.TextChanged
        ' Same as txtBatterNUM_TextChanged, for the pitcher fields.
        txtPitcherNM.Value = ""
    End Sub

    ' ========================================================================== 
    ' 守備位置：選んだ位置で次の欄（途中出場の位置）が使える
    ' ========================================================================== 
    Private Sub CMB_POSI_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CMB_POSI1.SelectedIndexChanged, CMB_POSI2.SelectedIndexChanged, CMB_POSI3.SelectedIndexChanged
        Dim combos() As FxComboBox = {CMB_POSI1, CMB_POSI2, CMB_POSI3, CMB_POSI4}
        ' Only the first three combos are wired to this handler; CMB_POSI4 is last and has no
        ' later combos to update.
        Dim idx As Integer = Array.IndexOf(combos, sender)
        ' A disabled combo counts as having no value.
        Dim chosen As Boolean = combos(idx).Enabled AndAlso combos(idx).Value <> ""
        For i As Integer = idx + 1 To combos.Length - 1
            If Not chosen Then combos(i).Value = ""
            ' Clearing a combo empties and disables every later one. Choosing a value enables the
            ' next combo, and ones further on only if the combo before them has a value. For
            ' example, choosing in CMB_POSI1 while CMB_POSI2 is blank enables CMB_POSI2 and leaves
            ' CMB_POSI3 and CMB_POSI4 disabled.
            combos(i).Enabled = chosen AndAlso (i = idx + 1 OrElse combos(i - 1).Value <> "")
        Next
    End Sub

    ' ========================================================================== 
    ' 打者一覧のクリック：打者情報へ
    ' ========================================================================== 
    Private Sub spdBatter_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spdFBatter.CellClick, spdPBatter.CellClick
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = CType(sender, NC.Fx.Windows.Forms.FxSpread.FxSpread)
        Dim k As Integer = e.Row - spd.TitleRowCount
        Dim list As DataTable = spd.MappingProvider("Batter").ExportDataTable
        ' Ignores title-row clicks and rows beyond the exported data.
        If k < 0 OrElse k >= list.Rows.Count Then Exit Sub
        Dim r As DataRow = list.Rows(k)
        txtBatterNUM.Value = r("PLAYER_NUM").ToString()
        txtBatterNM.Value = r("PLAYER_NM").ToString()
        ' BatterNum keeps the back number as an integer; a blank number gives 0.
        BatterNum = NumOf(r("PLAYER_NUM"))
        CMB_BatterOrder.Text = r("ORDER").ToString()
        Chk_Starting.Checked = IsOn(r("STARTING"))
        CMB_POSI1.Value = r("POSI_1").ToString()
        CMB_POSI2.Value = r("POSI_2").ToString()
        CMB_POSI3.Value = r("POSI_3").ToString()
        CMB_POSI4.Value = r("POSI_4").ToString()
    End Sub

    ' ========================================================================== 
    ' 打者情報更新：入力した打者を一覧に反映し、チームの打者を書き込む
    ' ========================================================================== 
    Private Sub btnBatter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBatter.Click
        ' A blank name triggers a lookup by number, and a failed lookup stops the update.
        If txtBatterNM.Value = "" AndAlso Not SearchPlayer(txtBatterNUM.Value, txtBatterNM) Then Exit Sub
        Dim side As Integer = CurrentSide
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = BatterGrid(side)
        Dim list As DataTable = spd.MappingProvider("Batter").ExportDataTable
        Dim target As DataRow = Nothing
        For Each r As DataRow In list.Rows
            ' Matches by back number. If the number appears more than once, the last matching row
            ' is updated.
            If r("PLAYER_NUM").ToString() = txtBatterNUM.Value Then target = r
        Next
        ' For a number not yet in the list, a selected blank row is filled instead of adding a new
        ' one.
        If target Is Nothing AndAlso spd.SelectedRecordIndex >= 0 AndAlso list.Rows(spd.SelectedRecordIndex)("PLAYER_NUM").ToString() = "" Then
            target = list.Rows(spd.SelectedRecordIndex)
        End If
        If target Is Nothing Then
            ' Otherwise a new row is appended with SELECT off. Its ROW_NUM is filled when
            ' SetBatterList reloads after the save.
            target = list.NewRow()
            target("SELECT") = "False"
            list.Rows.Add(target)
        End If
        target("PLAYER_NUM") = txtBatterNUM.Value
        target("PLAYER_NM") = txtBatterNM.Value
        target("ORDER") = CMB_BatterOrder.Text
        ' Checked.ToString() gives "True" or "False", which IsOn reads back.
        target("STARTING") = Chk_Starting.Checked.ToString()
        target("POSI_1") = CMB_POSI1.Value
        target("POSI_2") = CMB_POSI2.Value
        target("POSI_3") = CMB_POSI3.Value
        target("POSI_4") = CMB_POSI4.Value
        Try
            ' Imports, saves and reloads the list. The reload renumbers ROW_NUM and shows what was
            ' actually stored.
            spd.MappingProvider("Batter").Import(list)
            SaveBatterList(side)
            SetBatterList(side)
        Catch ex As Exception
            Me.MessageProvider("E9012", ex.Message).Show()
        End Try
    End Sub

    ' 行追加 / 行削除 / 並び替え（打者一覧）
    Private Sub btnAddBatter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddFBatter.Click, btnAddPBatter.Click
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = BatterGrid(If(sender Is btnAddPBatter, SIDE_P, SIDE_F))
        Dim list As DataTable = spd.MappingProvider("Batter").ExportDataTable
        ' Adds a row with only SELECT and ROW_NUM. It is not stored until it gets a back number
        ' and the list is saved.
        list.Rows.Add("False", list.Rows.Count + 1)
        spd.MappingProvider("Batter").Import(list)
        ' The new row is selected, so btnBatter_Click fills it when the number entered is not
        ' already listed.
        spd.SelectedRecordIndex = list.Rows.Count - 1
    End Sub

    Private Sub btnDelBatter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelFBatter.Click, btnDelPBatter.Click
        Dim side As Integer = If(sender Is btnDelPBatter, SIDE_P, SIDE_F)
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = BatterGrid(side)
        Dim list As DataTable = spd.MappingProvider("Batter").ExportDataTable
        Dim removed As Boolean = False
        ' Walks backwards, so removing a row does not shift the indexes still to be checked.
        For i As Integer = list.Rows.Count - 1 To 0 Step -1
            ' Removes the checked rows together with the currently selected row.
            If IsOn(list.Rows(i)("SELECT")) OrElse i = spd.SelectedRecordIndex Then
                list.Rows.RemoveAt(i)
                removed = True
            End If
        Next
        If Not removed Then
            Me.MessageProvider("E0048").Show()
            Exit Sub
        End If
        spd.MappingProvider("Batter").Import(list)
        ' The deletion is stored at once by saving the whole list, then the list is reloaded from
        ' storage.
        SaveBatterList(side)
        SetBatterList(side)
    End Sub

    Private Sub btnUpDownBatter_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnUpFBatter.Click, btnDownFBatter.Click, btnUpPBatter.Click, btnDownPBatter.Click
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = BatterGrid(If(sender Is btnUpPBatter OrElse sender Is btnDownPBatter, SIDE_P, SIDE_F))
        ' MoveUp and MoveDown change only the grid; nothing is saved here.
        If sender Is btnUpFBatter OrElse sender Is btnUpPBatter Then spd.MoveUp() Else spd.MoveDown()
    End Sub

    ' ========================================================================== 
    ' 投手一覧：行追加・行削除・クリック
    ' ========================================================================== 
    Private Sub btnAddPitcher_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAddFPitcher.Click, btnAddPPitcher.Click
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = PitcherGrid(If(sender Is btnAddPPitcher, SIDE_P, SIDE_F))
        Dim list As DataTable = spd.MappingProvider("Pitcher").ExportDataTable
        list.Rows.Add("False", list.Rows.Count + 1)
        spd.MappingProvider("Pitcher").Import(list)
        spd.SelectedRecordIndex = list.Rows.Count - 1
        ' Proposes the new row count as 登板順 and resets every count to 0.
        CMB_PircherOrder.Text = list.Rows.Count.ToString()
        ' Clearing the number also clears the name through txtPitcherNUM_TextChanged.
        txtPitcherNUM.Value = ""
        cmbPInning2.Text = "0"
        cmbPInning3.Text = "0"
        txtGoal.Value = "0"
        txtSelfGoal.Value = "0"
        txtBork.Value = "0"
        txtWild.Value = "0"
    End Sub

    Private Sub btnDelPitcher_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelFPitcher.Click, btnDelPPitcher.Click
        Dim side As Integer = If(sender Is btnDelPPitcher, SIDE_P, SIDE_F)
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = PitcherGrid(side)
        Dim list As DataTable = spd.MappingProvider("Pitcher").ExportDataTable
        Dim targets As New List(Of Integer)
        For i As Integer = 0 To list.Rows.Count - 1
            ' Checked rows and the selected row are both targets.
            If IsOn(list.Rows(i)("SELECT")) OrElse i = spd.SelectedRecordIndex Then targets.Add(i)
        Next
        If targets.Count = 0 Then
            Me.MessageProvider("E0048").Show()
            Exit Sub
        End If
        If Me.MessageProvider("Q0004").Show() = DialogResult.Cancel Then Exit Sub
        Using svc As New SBE020Service
            For Each i As Integer In targets
                ' Rows with a blank number existed only on screen and need no database delete.
                ' Pitchers are deleted by team and numeric back number.
                If list.Rows(i)("PLAYER_NUM").ToString() <> "" Then svc.DelPitcher(GameNo, TeamOf(side), NumOf(list.Rows(i)("PLAYER_NUM")))
            Next
        End Using
        ' The reload also drops any unsaved rows that were targeted.
        SetPitcherList(side)
    End Sub

    Private Sub spdPitcher_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spdFPitcher.CellClick, spdPPitcher.CellClick
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = CType(sender, NC.Fx.Windows.Forms.FxSpread.FxSpread)
        Dim k As Integer = e.Row - spd.TitleRowCount
        Dim list As DataTable = spd.MappingProvider("Pitcher").ExportDataTable
        If k < 0 OrElse k >= list.Rows.Count Then Exit Sub
        Dim r As DataRow = list.Rows(k)
        CMB_PircherOrder.Text = r("ORDER").ToString()
        txtPitcherNUM.Value = r("PLAYER_NUM").ToString()
        txtPitcherNM.Value = r("PLAYER_NM").ToString()
        ' Values go through NumOf, so blanks show as 0.
        cmbPInning2.Text = NumOf(r("INNING")).ToString()
        cmbPInning3.Text = NumOf(r("INNING_n")).ToString()
        txtGoal.Value = NumOf(r("GOAL")).ToString()
        txtSelfGoal.Value = NumOf(r("SELF_GOAL")).ToString()
        txtBork.Value = NumOf(r("UNFAIR")).ToString()
        txtWild.Value = NumOf(r("WILD")).ToString()
    End Sub

    ' ========================================================================== 
    ' 投手成績の＋／－（0 未満にはしない）
    ' ========================================================================== 
    Private Sub btnCount_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd1.Click, btnPull1.Click, btnAdd2.Click, btnPull2.Click, btnAdd3.Click, btnPull3.Click, btnAdd4.Click, btnPull4.Click
        Dim boxes() As FxTextBox = {txtGoal, txtSelfGoal, txtBork, txtWild}
        Dim adds() As FxButton = {btnAdd1, btnAdd2, btnAdd3, btnAdd4}
        Dim pulls() As FxButton = {btnPull1, btnPull2, btnPull3, btnPull4}
        ' The plus buttons are searched first; a button not found there is a minus button.
        ' Position k pairs btnAdd and btnPull with the k-th box.
        Dim idx As Integer = Array.IndexOf(adds, sender)
        Dim delta As Integer = 1
        If idx < 0 Then
            idx = Array.IndexOf(pulls, sender)
            delta = -1
        End If
        ' Clamped at 0. For example, 0 minus 1 stays 0, and non-numeric text is read as 0, so plus
        ' gives 1.
        boxes(idx).Value = Math.Max(0, NumOf(boxes(idx).Value) + delta).ToString()
    End Sub

    ' ========================================================================== 
    ' 投手成績更新
    ' ========================================================================== 
    Private Sub btnPitcherRecord_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPitcherRecord.Click
        If txtPitcherNM.Value = "" AndAlso Not SearchPlayer(txtPitcherNUM.Value, txtPitcherNM) Then Exit Sub
        If CMB_PircherOrder.Text = "" Then
            ' A blank 登板順 stops the save before anything is written.
            Me.MessageProvider("E0006", "登板順").Show()
            Exit Sub
        End If
        Dim side As Integer = CurrentSide
        Try
            Dim dt As DataTable = PitcherRow(side)
            Using svc As New SBE020Service
                ' The delete and the insert get the same one-row table, so the stored row for this
                ' pitcher is replaced.
                svc.DelPitcherRecord(dt)
                svc.InsPitcherRecord(dt)
            End Using
            ' Reloads the current tab's pitcher list from storage.
            SetPitcherList(side)
        Catch ex As Exception
            Me.MessageProvider("E9012", ex.Message).Show()
        End Try
    End Sub

    ' ========================================================================== 
    ' 打者成績：種別・位置で成績の選択肢を絞る
    ' ========================================================================== 
    Private Sub rdoBattingTyp_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles rdoBattingTyp1.CheckedChanged, rdoBattingTyp2.CheckedChanged, rdoBattingTyp3.CheckedChanged, rdoBattingTyp4.CheckedChanged
        If Not CType(sender, RadioButton).Checked Then Exit Sub
        ' BType becomes 1–4 from the radio's position in the array.
        BType = Array.IndexOf(New Object() {rdoBattingTyp1, rdoBattingTyp2, rdoBattingTyp3, rdoBattingTyp4}, sender) + 1
        SetResultChoices()
    End Sub

    Private Sub cmbResult1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbResult1.SelectedIndexChanged
        SetResultChoices()
    End Sub

    Private Sub SetResultChoices()
        ' その他：位置 0 の成績（位置は問わない）
        cmbResult1.Enabled = BType <> 3
        ' Type 3 fixes the position to the first item, the blank entry with value "0", and
        ' disables the combo, so results are looked up for position 0.
        If BType = 3 Then cmbResult1.SelectedIndex = 0
        ' The binding is removed before Items.Clear, because the items of a data-bound combo
        ' cannot be changed.
        cmbResult2.DataSource = Nothing
        cmbResult2.Items.Clear()
        ' With no position chosen, or BType still 0, the result list stays empty.
        If cmbResult1.SelectedIndex < 0 OrElse BType = 0 Then Exit Sub
        Using svc As New SBE020Service
            For Each r As DataRow In svc.GetRecord(BType, cmbResult1.Value).Rows
                cmbResult2.Items.Add(r("内容").ToString())
            Next
        End Using
    End Sub

    Private Sub cmbInning2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cmbInning2.SelectedIndexChanged
        ' Recounts only in new-record mode, so changing the inning while editing a loaded result
        ' does not overwrite its batter number.
        If NewUpdateFlg Then SetNextBatter()
    End Sub

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Switching tabs changes CurrentSide, so the proposed number is recounted for the other
        ' side.
        If NewUpdateFlg Then SetNextBatter()
    End Sub

    ' ========================================================================== 
    ' 成績一覧：クリックで修正、削除ボタンで削除
    ' ========================================================================== 
    Private Sub spdResult_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spdResult.CellClick
        Dim k As Integer = e.Row - spdResult.TitleRowCount
        Dim list As DataTable = spdResult.MappingProvider("Result").ExportDataTable
        If k < 0 OrElse k >= list.Rows.Count Then Exit Sub
        Dim r As DataRow = list.Rows(k)
        ' Column 3 acts as the delete button. Any other column loads the result for editing.
        If e.Column = 3 Then
            If Me.MessageProvider("Q0004").Show() = DialogResult.Cancel Then Exit Sub
            Using svc As New SBE020Service
                ' Deletes by NO only, so the number identifies one result within the game.
                svc.DelBatterRecord(GameNo, r("NO").ToString())
            End Using
            SetResultList()
            ClearBatterRecord()
            Exit Sub
        End If
        ' NewUpdateFlg is cleared before the tab and inning are set, so their change handlers
        ' leave the loaded batter number alone.
        NewUpdateFlg = False
        BatterRecordNO = NumOf(r("NO"))
        TabControl1.SelectedTab = If(r("SIDE").ToString() = SIDE_P.ToString(), TabPage2, TabPage1)
        cmbInning2.Text = r("INNING_NO").ToString()
        cmbBatter2.Text = r("ORDER").ToString()
        txtBatterNUM.Value = r("BATTER_NUM").ToString()
        txtBatterNM.Value = r("BATTER_NM").ToString()
        Dim typ() As RadioButton = {rdoBattingTyp1, rdoBattingTyp2, rdoBattingTyp3, rdoBattingTyp4}
        Dim t As Integer = NumOf(r("BATTING_TYPE"))
        ' Checking a radio sets BType and rebuilds cmbResult2, so the position and the result text
        ' are set after it.
        If t >= 1 AndAlso t <= 4 Then typ(t - 1).Checked = True
        ' The position is set before the result text, because changing it rebuilds cmbResult2's
        ' items through cmbResult1_SelectedIndexChanged.
        cmbResult1.Value = r("RESULT_POSI").ToString()
        cmbResult2.Text = r("RESULT").ToString()
        cmbScore.Text = r("GOAL").ToString()
    End Sub

    Private Sub btnBatterClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBatterClear.Click
        ClearBatterRecord()
    End Sub

    ' ========================================================================== 
    ' 打者成績更新：リアルタイム結果へ（修正時は同じナンバーで入れ替え）
    ' ========================================================================== 
    Private Sub btnBatterRecord_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnBatterRecord.Click
        If txtBatterNM.Value = "" AndAlso Not SearchPlayer(txtBatterNUM.Value, txtBatterNM) Then Exit Sub
        ' The inning and the result text are both required.
        If cmbInning2.Text = "" OrElse cmbResult2.Text = "" Then
            Me.MessageProvider("E0035").Show()
            Exit Sub
        End If
        Dim side As Integer = CurrentSide
        Dim list As DataTable = spdResult.MappingProvider("Result").ExportDataTable
        Dim no As Integer = BatterRecordNO
        ' A new record gets the highest existing NO plus one; for example, NOs 1, 2 and 5 give 6,
        ' and an empty list gives 1. An edit keeps BatterRecordNO.
        If NewUpdateFlg Then
            no = 0
            For Each r As DataRow In list.Rows
                no = Math.Max(no, NumOf(r("NO")))
            Next
            no += 1
        End If
        ' The pitcher is the opposing team's last pitcher at the time of saving, even when an
        ' older result is being edited.
        Dim pitcher() As String = FieldingPitcher()
        Dim dt As DataTable = NewTable("試合番号", "チーム番号", "NO", "イニング", "表裏", "打順", "背番号", "打者名", "成績種別", "成績", _
                                       "打点", "投手名", "投手背番号", "成績ポジション")
        ' 成績ポジション comes from cmbResult1's value, "0" for its blank entry.
        dt.Rows.Add(GameNo, TeamOf(side), no, cmbInning2.Text, side, cmbBatter2.Text, txtBatterNUM.Value, txtBatterNM.Value, BType, _
                    cmbResult2.Text, NumOf(cmbScore.Text), pitcher(1), pitcher(0), cmbResult1.Value)
        Try
            SaveBatterList(side)   ' 帳票はリアルタイム打者の打者だけを載せる
            Using svc As New SBE020Service
                ' In edit mode, the old record with the same NO is deleted before the insert, so
                ' the number stays the same.
                If Not NewUpdateFlg Then svc.DelBatterRecord(GameNo, no.ToString())
                svc.InsBatterRecord(dt)
            End Using
            SetResultList()
            ' Reloads the results and returns to new-record mode, proposing the next batter count.
            ClearBatterRecord()
        Catch ex As Exception
            Me.MessageProvider("E9011", ex.Message).Show()
        End Try
    End Sub

    ' ========================================================================== 
    ' 登録・修正（両チームの打者）／削除（試合のリアルタイムデータ）／終了
    ' ========================================================================== 
    Private Sub btnAdd_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnAdd.Click, btnModify.Click
        ' Both sides are written and then reloaded. Add and Modify do the same work and differ
        ' only in their messages.
        If Me.MessageProvider(If(sender Is btnAdd, "Q0001", "Q0002")).Show() = DialogResult.Cancel Then Exit Sub
        Try
            SaveBatterList(SIDE_F)
            SaveBatterList(SIDE_P)
            SetBatterList(SIDE_F)
            SetBatterList(SIDE_P)
            Me.MessageProvider("I0001").Show()
        Catch ex As Exception
            Me.MessageProvider(If(sender Is btnAdd, "E9011", "E9012"), ex.Message).Show()
        End Try
    End Sub

    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDelete.Click
        If Me.MessageProvider("Q0004").Show() = DialogResult.Cancel Then Exit Sub
        Try
            Using svc As New SBE020Service
                ' Clears the game's results, batters and pitchers. The reload then falls back to
                ' the lineup table for batters.
                svc.DelAllRealtime(GameNo)
                svc.DelAllBatter(GameNo)
                svc.DelAllPitcher(GameNo)
            End Using
            SetBatterList(SIDE_F)
            SetBatterList(SIDE_P)
            SetPitcherList(SIDE_F)
            SetPitcherList(SIDE_P)
            SetResultList()
            ClearBatterRecord()
            Me.MessageProvider("I0001").Show()
        Catch ex As Exception
            Me.MessageProvider("E9013", ex.Message).Show()
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click, btnCancel.Click
        Me.Close()
    End Sub

    ' ========================================================================== 
    ' プレビュー / EXCEL出力
    ' ========================================================================== 
    Private Function MainTable() As DataTable
        Dim dt As DataTable = New dsListWork.dtSBR020DataTable()
        ' Values are added positionally into the typed table, so their order must follow its
        ' column order.
        dt.Rows.Add(GameNo, txtConve.Value, FteamNo, txtFTeamNM.Value, PteamNo, txtPTeamNM.Value, kaijyo, GameDay)
        Return dt
    End Function

    Private Sub btnPre_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPre.Click, BtnEXCEL.Click
        Try
            Using svc As New SBE020Service
                ' Passes "1" for the preview button and "2" for EXCEL output, together with both
                ' team numbers and the header table.
                svc.PrintReport(GameNo, FteamNo, PteamNo, MainTable(), If(sender Is btnPre, "1", "2"))
            End Using
        Catch ex As Exception
            Me.MessageProvider("E0000", If(sender Is btnPre, "プレビュー", "EXCEL出力"), ex.Message).Show()
        End Try
    End Sub

    Private Sub SBE020_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles Me.KeyDown
        ' Hands this form's buttons to the shared key handler in fixed argument slots; Nothing
        ' fills the slots this form does not use.
        functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnAdd, btnModify, btnDelete, btnClose)
    End Sub

End Class
