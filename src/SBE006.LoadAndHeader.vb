' Loads the game list into spd01 and binds team names into the score grid spd02, then drives
' header entry for a single game. The game number typed into txt01, or picked by double-clicking a
' list row, goes through header verification. Verifing clears the body, and Verified refills every
' combo box and then either loads the stored game in Update mode or prepares a blank game in
' Create mode. SetCombData must run before SetFormData, because it rebinds each combo and resets
' its selection to -1.
Option Strict On

Imports NC.Fx.Data

Partial Public Class SBE006
    Inherits NCCommonLib.AbsInputForm

    Private WithEvents btnBack As NC.Fx.Windows.Forms.FxButton

    Private Transaction As New FxTransaction

    Private _FormDt As New DataTable
    Private _ScoreDT As New DataTable

    Private _helpPos As String  'ヘルプ読込番地

#Region "並び順"

#End Region

    ''' <summary>
    ''' Reads display colors and the team settings once per form instance; OtherTeamEditable is
    ''' stored upper-cased.
    ''' </summary>
    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        txt01.BackColor = Color.FromName(NCCommonLib.AppSettings.Instance.RequiredFieldBackColor)
        spd01.NofocuseSelectBackColor = Color.FromName(NCCommonLib.AppSettings.Instance.SpreadSelectedColor)
        spd02.NofocuseSelectBackColor = Color.FromName(NCCommonLib.AppSettings.Instance.SpreadSelectedColor)

        _MyTeamNO = NCCommonLib.AppSettings.Instance.MyTeam
        _OtherTeamEditable = UCase(NCCommonLib.AppSettings.Instance.OtherTeamEditable)

    End Sub


    ''' <summary>
    ''' MyBase.OnLoad runs first, and the game list is filled before the team lookup is bound.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        _helpPos = NCCommonLib.AppSettings.Instance.HelpPOS_SBE006

        MyBase.Text = "試合情報の登録・編集"

        Me.spd01.HorizontalScroll.Visible = False
        Me.spd02.HorizontalScroll.Visible = False
        '検索
        SetGameInfoList()

        Dim TeamDt As DataTable
        Using srv As New SBE006Service
            TeamDt = srv.GetTeamList()
        End Using

        ' The team column shows チーム名 (team name) but stores チーム番号 (team number), so score rows
        ' hold numbers while users pick names.
        spd02.SettingCells("TEAM_NM").ValueMember = "チーム番号"
        spd02.SettingCells("TEAM_NM").DisplayMember = "チーム名"
        spd02.SettingCells("TEAM_NM").DataSource = TeamDt

        ' The setting is upper-cased first, so "kiroku" also matches; any other value takes the
        ' button caption from configuration.
        If UCase(NCCommonLib.AppSettings.Instance.Kiroku4GouPrintType.ToString) = "KIROKU" Then
            Me.btn03.Text = "大会速報の編集・印刷"
        Else
            Me.btn03.Text = (NCCommonLib.AppSettings.Instance.TaikaiSokuhouButtonName)
        End If

    End Sub


#Region "検索処理"

    ''' <summary>
    ''' Fills spd01 through the "GameInfoList" mapping and scrolls it, then fetches the SBR015 list
    ''' only to run the team-number check on it.
    ''' </summary>
    Private Sub SetGameInfoList()

        Dim ref As DataTable
        Using srv As New SBE006Service
            ref = srv.GetGameInfoList()
        End Using

        Dim mapKey = "GameInfoList"
        spd01.MappingProvider(mapKey).Import(ref)

        spd01_AutoScroll()

        Dim page02Dt As DataTable
        Using page02srv As New SBR015Service
            page02Dt = page02srv.GetGameInfoList()
        End Using

        ' Exit Sub is the last statement either way, so only the check's own effect matters here.
        If Me.CheckMyTeamNo_SPD(page02Dt) = False Then
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Column 0 of the clicked row is taken as the game number, so a double-click goes through the
    ''' same header verification as typing it; focus moves to the body only if verification passes.
    ''' </summary>
    Private Sub spd01_CellDoubleClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellDoubleClick

        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = CType(sender, NC.Fx.Windows.Forms.FxSpread.FxSpread)

        Me.txt01.Value = spd.Cells(e.Row, 0).Value().ToString

        ' ヘッダ情報の妥当性検証
        If Header.Verify(NC.Fx.Windows.Forms.FxBodyMoveEventArgs.Empty) Then
            Me.Bodys.MoveNext()
        End If
    End Sub

#End Region

#Region "ヘッダ部"

    ''' <summary>
    ''' Clears the body before a new header is verified, so values from the previously shown game
    ''' cannot remain.
    ''' </summary>
    Private Sub Header_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Header.Verifing

        ' Bodyを初期化
        Body.ClearValue()

    End Sub

    ''' <summary>
    ''' Normalizes the number, so "007" becomes "7"; Integer.Parse throws on non-numeric text.
    ''' </summary>
    Private Sub txt01_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt01.Leave
        If Not System.String.IsNullOrEmpty(txt01.Value) Then
            txt01.Value = Integer.Parse(txt01.Value).ToString
        End If

    End Sub

    Private Sub txt01_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txt01.Verifing

        '文字列チェック
        If System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(txt01.Value) > 3 Then
            txt01.SetError(Me.MessageProvider("E0019", "3"))
            e.Cancel = True
            Exit Sub
        End If

    End Sub

    Private Sub Header_Verified(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxBodyMoveEventArgs) Handles Header.Verified
        ' Combos are rebound first, so the data set below selects from fresh lists.
        SetCombData()

        ' ヘッダ部の情報を取得する
        Dim DT As DataTable

        Dim N_B As String

        '大会名とタイブレーク設定を取得する
        Dim soubi As New DataTable
        Using srv As New SBE006Service
            soubi = srv.GetTaikaiNmAndKiteisu
        End Using

        ' Without tournament settings there is no tie-break inning to show, so verification is
        ' cancelled.
        If soubi Is Nothing OrElse soubi.Rows.Count = 0 Then
            Me.MessageProvider("E0110", "試合情報").Show()
            e.Cancel = True
            Exit Sub
        End If

        'タイブレーク開始回設定をセットする
        Me.lbl26.Value = soubi.Rows(0).Item("タイブレーク").ToString & "回から"

        Using sbe006svc = New SBE006Service
            DT = sbe006svc.GetGameInfo(Integer.Parse(txt01.Value))
        End Using

        ' A stored row switches to Update mode; no row means a new game in Create mode.
        If Not DT Is Nothing AndAlso DT.Rows.Count > 0 Then
            ' データあり(UPDATE)
            Me.CrudMode = NC.Fx.Windows.Forms.FxForm.CrudModeArgs.Update

            ' データを画面にセットする
            SetFormData(DT)
            _spd01_ScrollPosition_GameNo = txt01.Value

        Else
            ' New-game defaults: round = game number, today's date as yyyy/MM/dd, start time
            ' 00:00, and the tie-break inning from the settings.
            Me.CrudMode = NC.Fx.Windows.Forms.FxForm.CrudModeArgs.Create
            Me.cmb02.Text = System.String.Empty
            Me.cmb12.Text = System.String.Empty
            Me.txt02.Value = txt01.Value  '対戦回
            Me.dat01.Value = Date.Today.ToString("yyyy/MM/dd")
            Me.txt06.Value = "00:00"
            Me.txt07.Value = soubi.Rows(0).Item("タイブレーク").ToString

            _spd01_ScrollPosition_GameNo = txt01.Value

            Dim scoreTable As New DataTable

            '+++++++スコアがある場合はコレクティング+++++
            If Me.spd02.Rows.Count > 2 Then
                Dim s As DataTable
                s = scoreTable.Clone
                spd02.MappingProvider("Score").Import(s)
            End If
            '++++++++++

            scoreTable = Me.spd02.MappingProvider("Score").ExportDataTable

            ' Adds one row per team; row index 3 is labelled 後攻 (batting second).
            scoreTable.Rows.Add(scoreTable.NewRow)
            scoreTable.Rows.Add(scoreTable.NewRow)
            Me.spd02.MappingProvider("Score").Import(scoreTable)
            spd02.Cells(3, 0).Value = "後攻"
        End If
        ' N_B is always empty here, so both team cells get the same edit permission in either
        ' mode.
        N_B = String.Empty
        spd02.Cells(2, 1).Edit = CanTeamEdit(N_B)
        spd02.Cells(3, 1).Edit = CanTeamEdit(N_B)

    End Sub

    ''' <summary>
    ''' Binds every selection list on the header; each list is reloaded on every verification.
    ''' </summary>
    Private Sub SetCombData()

        '会場、審判員、記録員
        Dim game As DataTable
        Using srv As New SBE006Service
            game = srv.GetGameShubetsuList
        End Using

        Dim dv As DataView = game.DefaultView
        ' dv and dv2 are the same DefaultView, so setting dv2's filter replaces dv's; this only
        ' works because dt1 is materialized with ToTable before the filter changes.
        Dim dv2 As DataView = game.DefaultView

        dv.RowFilter = "区分 = '0'"
        Dim dt1 As DataTable = dv.ToTable

        ' A blank first row allows an empty choice; SelectedIndex -1 then starts with nothing
        ' selected.
        dt1.Rows.InsertAt(dt1.NewRow, 0)
        With cmb01
            .DisplayMember = "ｎ回戦"
            .ValueMember = "ｎ回戦"
            .DataSource = dt1
            .SelectedIndex = -1
        End With

        dv2.RowFilter = "区分 = '1'"
        Dim dt2 As DataTable = dv2.ToTable
        dt2.Rows.InsertAt(dt2.NewRow(), 0)
        With cmb02
            .DisplayMember = "ｎ回戦"
            .ValueMember = "ｎ回戦"
            .DataSource = dt2
            .SelectedIndex = -1
        End With

        '会場
        Dim kaijyoDT As DataTable
        Using srv As New SBE006Service
            kaijyoDT = srv.GetKaijyoList()
        End Using
        ' The venue list gets no blank row, unlike the others.
        With cmb03
            .DisplayMember = "会場名"
            .ValueMember = "会場名"
            .DataSource = kaijyoDT
            .SelectedIndex = -1
        End With

        ' Officials of type "1" feed cmb04 to cmb09.
        Dim shinDt1 As New DataTable
        Using srv As New SBE006Service
            shinDt1 = srv.GetYakuinList("1")
        End Using

        shinDt1.Rows.InsertAt(shinDt1.NewRow(), 0)

        With Me.cmb04
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt1
            .SelectedIndex = -1
        End With

        ' Each combo gets its own Copy because combos sharing one DataSource in a form's
        ' BindingContext share a current position, so picking in one would change the others.
        With cmb05
            Dim shinDt2 As DataTable = shinDt1.Copy
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt2
            .SelectedIndex = -1
        End With

        With cmb06
            Dim shinDt3 As DataTable = shinDt1.Copy
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt3
            .SelectedIndex = -1
        End With

        With cmb07
            Dim shinDt4 As DataTable = shinDt1.Copy
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt4
            .SelectedIndex = -1
        End With

        With cmb08
            Dim shinDt4 As DataTable = shinDt1.Copy
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt4
            .SelectedIndex = -1
        End With

        With cmb09
            Dim shinDt4 As DataTable = shinDt1.Copy
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt4
            .SelectedIndex = -1
        End With

        ' Type "2" officials go to cmb10 and type "3" officials to cmb11, each with a leading
        ' blank row.
        Dim shinDt5 As New DataTable
        Using srv As New SBE006Service
            shinDt5 = srv.GetYakuinList("2")
        End Using
        shinDt5.Rows.InsertAt(shinDt5.NewRow(), 0)
        With Me.cmb10
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt5
            .SelectedIndex = -1
        End With

        Dim shinDt6 As New DataTable
        Using srv As New SBE006Service
            shinDt6 = srv.GetYakuinList("3")
        End Using
        shinDt6.Rows.InsertAt(shinDt6.NewRow(), 0)

        With cmb11
            .DisplayMember = "審判・記録員名"
            .ValueMember = "審判・記録員名"
            .DataSource = shinDt6
            .SelectedIndex = -1
        End With

        ' A fixed list of game outcomes (called games, draws, forfeits, tie-break start innings);
        ' its single VALUE column is both shown and stored, with no blank row.
        Dim dt As New DataTable
        dt.Columns.Add("VALUE")

        With dt.Rows
            .Add("得点差コールド")
            .Add("時間切れコールド")
            .Add("引き分け")
            .Add("没収試合")
            .Add("棄権")
            .Add("７回からタイブレーク")
            .Add("６回からタイブレーク")
            .Add("５回からタイブレーク")
            .Add("４回からタイブレーク")
            .Add("３回からタイブレーク")
            'ADD.ST 2016/03/20
            .Add("７回からタイブレーカー")
            .Add("６回からタイブレーカー")
            .Add("５回からタイブレーカー")
            .Add("４回からタイブレーカー")
            .Add("３回からタイブレーカー")
            'ADD.ED 2016/03/20
        End With

        With cmb12
            .DisplayMember = "VALUE"
            .ValueMember = "VALUE"
            .DataSource = dt
            .SelectedIndex = -1
        End With

    End Sub

#End Region


End Class
