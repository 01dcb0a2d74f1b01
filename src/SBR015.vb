' Drives a print and Excel-export screen for team, game and season batting, fielding and pitching
' reports. On load it fills the team grid spd01 and the game grid spd02, reads the pitching-inning
' threshold, and offers a Japanese/English choice. Each radio button shows the grid it needs and
' lets EngEnable decide whether Print and Excel are enabled. Both buttons funnel into
' PrintPattern_Check, which validates the selection, gathers keys from the visible grid and calls
' either SBR015Service (print) or SBR015EXCELService (Excel) for the chosen report.
Option Explicit On
'*******************************************************************************
'*　処理概要　：一覧印刷
'*******************************************************************************

Imports NCCommonLib

Public Class SBR015

#Region "定数"

#End Region

#Region "変数"


#End Region

#Region "プロパティ"

#End Region

#Region "コンストラクタ"
    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()
        ' Both grids take their unfocused-selection colour from the named colour in the
        ' application settings, so spd01 and spd02 look alike.
        spd01.NofocuseSelectBackColor = System.Drawing.Color.FromName(AppSettings.Instance.SpreadSelectedColor)
        spd02.NofocuseSelectBackColor = System.Drawing.Color.FromName(AppSettings.Instance.SpreadSelectedColor)
        ' Redrawing of the team grid stays off until OnLoad has imported the team data and turns
        ' it back on.
        spd01.AutoRedraw = False
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
    End Sub
#End Region

#Region "画面テンプレートイベント"

    ''' <summary>
    ''' The three loaders run before any layout is set, so both grids and the inning text box are
    ''' filled even while hidden.
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)
        ' The help position is specific to this screen and must be set after the base OnLoad has
        ' run.
        MyBase._helpPos = AppSettings.Instance.HelpPOS_SBR015
        Me.Text = "打撃・守備・投手記録の印刷"
        Call setteam()             ' チームデータ  
        Call SetGameInfoList()     ' ゲーム情報
        Call GetTaikaiJyoho()
        ' Pairs with the AutoRedraw = False in the constructor, now that setteam has imported its
        ' rows.
        spd01.AutoRedraw = True

        ' Everything is hidden first, and then only the controls for the default choice rbt011 are
        ' shown again below.
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.grp03.Visible = False
        Me.spd01.Visible = False
        Me.spd02.Visible = False
        Me.btnALL.Visible = False
        Me.lbl01.Visible = True
        ' The message text uses "||" as a line-break marker, which is turned into CRLF so the
        ' label shows several lines.
        lbl01.Text = Me.MessageProvider("I1013").Text.Replace("||", vbCrLf)

        ' Setting Checked in code does not raise the Click event, so the rbt011 layout is applied
        ' here by hand instead of through rbt011_Click.
        Me.rbt011.Checked = True
        Me.spd01.Visible = True
        Me.grp02.Visible = True
        Me.chk01.Visible = True

        ' 言語選択コンボ
        Dim tbl As New DataTable
        ' A single-column table feeds the language combo, with the text used as both display and
        ' value; PrintPattern_Check and EngEnable compare Cmb001.Text against "英語".
        tbl.Columns.Add("VALUE")
        With tbl.Rows
            .Add(New Object() {"日本語"})
            .Add(New Object() {"英語"})
        End With
        With Me.Cmb001
            .DisplayMember = "VALUE"
            .ValueMember = "VALUE"
            .DataSource = tbl
            ' Index 0 makes Japanese the default language.
            .SelectedIndex = 0
        End With

    End Sub

    ''' <summary>
    ''' Loads the team list into spd01 through its "TeamList" mapping, sorted by team number
    ''' ascending.
    ''' </summary>
    Private Sub setteam()

        Dim IsTeamTable As DataTable
        Dim TeamData As DataView
        Using svcTeam As New SBR015Service
            IsTeamTable = svcTeam.GetTeam
            TeamData = IsTeamTable.DefaultView
            ' The sort applies to the view only; ToTable below copies the rows in this sorted
            ' order.
            TeamData.Sort = "チーム番号 ASC"
        End Using

        Me.spd01.MappingProvider("TeamList").Import(TeamData.ToTable)

        ' With no teams there is nothing to select, so the select-all checkbox is hidden.
        If IsTeamTable.Rows.Count = 0 Then
            Me.chk01.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Loads the game list into spd02 through its "GameInfoList" mapping; PrintPattern_Check later
    ''' reads its columns by index.
    ''' </summary>
    Private Sub SetGameInfoList()

        Dim tbl As DataTable
        Using svc As New SBR015Service
            tbl = svc.GetGameInfoList
        End Using

        Me.spd02.MappingProvider("GameInfoList").Import(tbl)

    End Sub

    ''' <summary>
    ''' Fills the inning text box that rbt052 parses as an integer when printing.
    ''' </summary>
    Private Sub GetTaikaiJyoho()
        Dim tbl As DataTable
        Using svc As New SBR015Service
            tbl = svc.GetTaikaimeiData
        End Using
        '規定投球ｲﾆﾝｸﾞ数の表示
        If Not tbl Is Nothing AndAlso tbl.Rows.Count <> 0 Then
            ' Only the first row of the result is read.
            txtKiteiIninng.Text = tbl.Rows(0)("規定投球ｲﾆﾝｸﾞ").ToString()
        Else
            ' A null or empty result falls back to "0", so the later Integer.Parse still gets a
            ' number.
            txtKiteiIninng.Text = "0"
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The form's type is passed as sender to the shared menu-click handler.
        Call ToolStripMenuItem_Click(Me.GetType, e)

    End Sub

    ''' <summary>
    ''' Shows the wait cursor around the print run; the Excel button uses the same routine with
    ''' iExcelOut = True.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        Dim iPrint_patern As String = String.Empty

        Me.Cursor = Cursors.WaitCursor
        ' Cmb001.Text carries the selected language into the routine.
        Call PrintPattern_Check(iPrint_patern, False, Me.Cmb001.Text)
        Me.Cursor = Cursors.Default

        ' Pattern "0" is returned only when no report radio button was chosen.
        If iPrint_patern = "0" Then
            Exit Sub
        End If


    End Sub

    '''--------------------------------------------------------------------------------
    ''' <summary>
    '''     各画面の印刷パターンがセットされてるかをチェックする.</summary>
    ''' <param name="pattern">
    '''     引数[out] 印刷パターン</param>
    ''' <remarks>
    ''' </remarks>
    '''--------------------------------------------------------------------------------
    Private Overloads Sub PrintPattern_Check(ByRef pattern As String, iExcelOut As Boolean, GENGO As String)
        ' Validates the selection, builds key lists from the visible grid and calls the matching
        ' report method; pattern is set to a code from "01" to "17", to "0" when no report is
        ' chosen, and stays empty when validation exits early.
        Dim i, j, intIdx As Integer
        Dim intResultCount As Integer
        Dim iFg As Boolean
        '印刷対象（試合No)
        Dim printListGameNo As ArrayList = New ArrayList
        Dim printListTeamNo As ArrayList = New ArrayList
        Dim printListGameNo2 As ArrayList = New ArrayList
        Dim sGameNO As String = String.Empty
        Dim GameNoListHas As ArrayList = New ArrayList
        Dim isEngFg As Boolean = False

        ' Any language text other than "英語" counts as Japanese; isEngFg is passed only to the
        ' print service, never to the Excel service.
        If GENGO <> "英語" Then
            GENGO = "日本語"
        Else
            isEngFg = True
        End If

        ' The three team-based reports need at least one team checked in spd01.
        If Me.rbt011.Checked = True _
            Or Me.rbt012.Checked = True _
                Or Me.rbt013.Checked = True Then


            ' チーム選択チェック
            Dim tbl As New DataTable

            intResultCount = 0
            ' The count uses the exported table's 選択 column, where a checked team row holds "1".
            tbl = spd01.MappingProvider("TeamList").ExportDataTable()

            For j = 0 To (tbl.Rows.Count - 1)
                If tbl.Rows(j)("選択").ToString() = "1" Then
                    intResultCount = intResultCount + 1
                End If
            Next

            ' With zero teams, message E1105 is shown and the routine exits before any report
            ' call, leaving pattern empty.
            If intResultCount = 0 Then
                Me.MessageProvider("E1105").Show()
                Me.spd01.Focus()
                Exit Sub
            End If

        End If

        ' Select Case True runs the first Case whose expression evaluates to True, so the order of
        ' the Case lines decides which branch is taken.
        Select Case True
            '全試合選択	1	1	-	-	各選択チームで公式戦を行ったゲームの中継経過スコア表が印刷される
            '印刷、Excel出力を行う
            Case Me.rbt011.Checked
                ' The loop starts at row 1, so row 0 of spd01 is never read; column 3 holds "1"
                ' for a checked row, kept in step with column 0 by chk01_Click and
                ' spd01_CellClick.
                For i = 1 To Me.spd01.Rows.Count - 1
                    If Me.spd01.Cells(i, 3).Value = "1" Then
                        printListGameNo.Add(spd01.Cells(i, 2).Value)
                    End If
                Next
                ' Pattern codes are only a return value; the callers test only for "0".
                pattern = "01"
                ' The Excel path uses the same report number without the language flag.
                If iExcelOut Then
                    'Excel出力
                    Using svc As New SBR015EXCELService()
                        svc.PrintReport_01(printListGameNo)
                    End Using
                Else
                    '印刷出力
                    Using svc As New SBR015Service()
                        svc.PrintReport_01(printListGameNo, isEngFg)
                    End Using
                End If

                '打者・投手	2	2	-	-	各選択チームで公式戦を行ったゲームの中継経過スコア表が印刷される
                '印刷のみを行う
            Case Me.rbt012.Checked
                For i = 1 To Me.spd01.Rows.Count - 1
                    If Me.spd01.Cells(i, 3).Value = "1" Then
                        printListGameNo.Add(spd01.Cells(i, 2).Value)
                    End If
                Next
                pattern = "02"
                Using svc As New SBR015Service()
                    ' rbt012 is print-only: there is no Excel branch, and EngEnable keeps btnExcel
                    ' disabled for it.
                    svc.PrintReport_03(printListGameNo, isEngFg)
                End Using

                '全選択チーム印刷	3	3	-	-	公式戦を行った行った全チームの中継経過がチーム別に印刷される
                '印刷、Excel出力を行う
            Case Me.rbt013.Checked
                ' Same team-key collection as for rbt011, but handed to report 02.
                For i = 1 To Me.spd01.Rows.Count - 1
                    If Me.spd01.Cells(i, 3).Value = "1" Then
                        printListGameNo.Add(spd01.Cells(i, 2).Value)
                    End If
                Next
                pattern = "03"
                If iExcelOut Then
                    'Excel出力
                    Using svc As New SBR015EXCELService()
                        svc.PrintReport_02(printListGameNo)
                    End Using
                Else
                    '印刷出力
                    Using svc As New SBR015Service()
                        svc.PrintReport_02(printListGameNo, isEngFg)
                    End Using
                End If

                '全試合選択	1	1	-	-	各選択チームで公式戦を行ったゲームの中継経過スコア表が印刷される
                '印刷、Excel出力を行う
            Case Me.rbt011.Checked And Me.chk01.Checked
                ' Gathers the same keys as the rbt011 branch and reports pattern 04.
                For i = 1 To Me.spd01.Rows.Count - 1
                    If Me.spd01.Cells(i, 3).Value = "1" Then
                        printListGameNo.Add(spd01.Cells(i, 2).Value)
                    End If
                Next
                pattern = "04"
                If iExcelOut Then
                    'Excel出力
                    Using svc As New SBR015EXCELService()
                        svc.PrintReport_01(printListGameNo)
                    End Using
                Else
                    Using svc As New SBR015Service()
                        svc.PrintReport_01(printListGameNo, isEngFg)
                    End Using
                End If

                '打者・投手	2	2	-	-	各選択チームで公式戦を行ったゲームの中継経過スコア表が印刷される
                '印刷のみを行う
            Case Me.rbt012.Checked And Me.chk01.Checked
                For i = 1 To Me.spd01.Rows.Count - 1
                    If Me.spd01.Cells(i, 3).Value = "1" Then
                        printListGameNo.Add(spd01.Cells(i, 2).Value)
                    End If
                Next
                pattern = "05"
                Using svc As New SBR015Service()
                    svc.PrintReport_03(printListGameNo, isEngFg)
                End Using

                '全選択チーム印刷	3	3	-	-	公式戦を行った行った全チームの中継経過がチーム別に印刷される
                '印刷、Excel出力を行う
            Case Me.rbt013.Checked And Me.chk01.Checked
                For i = 1 To Me.spd01.Rows.Count - 1
                    If Me.spd01.Cells(i, 3).Value = "1" Then
                        printListGameNo.Add(spd01.Cells(i, 2).Value)
                    End If
                Next
                pattern = "06"
                If iExcelOut Then
                    'Excel出力
                    Using svc As New SBR015EXCELService()
                        svc.PrintReport_02(printListGameNo)
                    End Using
                Else
                    Using svc As New SBR015Service()
                        svc.PrintReport_02(printListGameNo, isEngFg)
                    End Using
                End If

                '先攻	4	4	5	Excel	各選択チームの先攻で集計された打撃記録・守備記録・投手記録が印刷される
                '打者・投手	5	5	-	-	各選択チームの先攻で集計された打者・投手記録が印刷される
                '後攻	6	6	7	Excel	各選択チームの後攻で集計された打撃記録・守備記録・投手記録が印刷される
                '打者・投手	7	7	-	-	各選択チームの後攻で集計された打者・投手記録が印刷される
                '両方	8	-	9	Excel	印刷：各選択チームの先攻で集計された打撃記録・守備記録・投手記録
                '次に、各選択チームの後攻で集計された打撃記録・守備記録・投手記録が印刷される
                'Excel：1シート目に先攻の打撃記録・守備記録・投手記録、2シート目に後攻の打撃記録・守備記録・投手記録が出力される
                '打者・投手	9	-	-	-	詳細未定、（選択チームの先攻で集計された打者・投手記録が印刷され、次に後攻で集計された打者・投手記録が印刷されるのは現行システムに合わせて実装）
                '全試合	10	1	-	-	選択試合の全ゲームの一覧が印刷される
                '印刷、Excel出力を行う
            Case Else

                ' sIdx counts the checked games in spd02.
                Dim flg As Boolean = False
                Dim sIdx As Integer = 0
                '先攻・後攻が選択されている場合
                'ゲーム情報を取得する
                If Me.rbt021.Checked = True _
                    Or Me.rbt022.Checked = True _
                        Or Me.rbt023.Checked = True _
                            Or Me.rbt031.Checked = True _
                                Or Me.rbt032.Checked = True _
                                    Or Me.rbt033.Checked = True _
                                        Or Me.rbt041.Checked = True _
                                            Or Me.rbt042.Checked = True _
                                                Or Me.rbt043.Checked = True Then

                    ' All nine game-based choices need at least one game checked in spd02; rbt051
                    ' and rbt052 skip this check.
                    Dim tbl As DataTable
                    tbl = spd02.MappingProvider("GameInfoList").ExportDataTable()

                    For i = 0 To tbl.Rows.Count - 1
                        ' The game grid's 選択 column exports Boolean values, so it is compared with
                        ' "True", not "1" as in the team grid.
                        If tbl.Rows(i)("選択").ToString() = "True" Then
                            sIdx = sIdx + 1
                        End If
                    Next

                    ' With no game checked, message E1103 is shown and the routine exits, leaving
                    ' pattern empty; this also keeps printListGameNo(0) below from being read on
                    ' an empty list.
                    If sIdx = 0 Then
                        Me.MessageProvider("E1103").Show()
                        Me.spd02.Focus()
                        Exit Sub
                    End If
                End If

                If Me.rbt021.Checked Then

                    ' Each checked row adds its column 1 value to the game list and its column 6
                    ' value to the team list; the 02x buttons read column 6, the 03x buttons
                    ' column 7 and the 04x buttons both.
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 6).Value)
                            ' sGameNO is overwritten on every checked row, so it ends up with the
                            ' first 10 characters of column 2 from the last checked row; that
                            ' value needs at least 10 characters or Substring throws.
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            ' Builds "team-game" keys, e.g. column 6 = "3" and column 1 = "12"
                            ' give "3-12".
                            printListGameNo2.Add((Me.spd02.Cells(i, 6).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                        End If
                    Next

                    If iExcelOut Then
                        'Excel出力
                        Using svc As New SBR015EXCELService
                            ' Only the first checked game's column 1 value is passed as a single
                            ' integer; it must parse as Integer.
                            svc.PrintReport_04(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2)
                        End Using
                    Else
                        Using svc As New SBR015Service
                            svc.PrintReport_04(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                        End Using
                    End If
                    pattern = "07"


                ElseIf Me.rbt031.Checked Then
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            ' Same as rbt021 but with column 7 in place of column 6.
                            printListTeamNo.Add(Me.spd02.Cells(i, 7).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 7).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)

                        End If
                    Next

                    If iExcelOut Then
                        'Excel出力
                        Using svc As New SBR015EXCELService
                            svc.PrintReport_04(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2)
                        End Using
                    Else
                        Using svc As New SBR015Service
                            svc.PrintReport_04(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                        End Using
                    End If
                    pattern = "08"


                ElseIf Me.rbt041.Checked Then

                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            ' Each checked row adds two teams, so with column 6 = "3", column 7 =
                            ' "5" and column 1 = "12", printListTeamNo gets 3, 5 and
                            ' printListGameNo2 gets "3-12", "5-12" in that order.
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 6).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 7).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 6).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                            printListGameNo2.Add((Me.spd02.Cells(i, 7).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)

                        End If
                    Next

                    If iExcelOut Then
                        'Excel出力
                        Using svc As New SBR015EXCELService
                            svc.PrintReport_04(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2)
                        End Using
                    Else
                        Using svc As New SBR015Service
                            svc.PrintReport_04(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                        End Using
                    End If
                    pattern = "09"

                ElseIf Me.rbt022.Checked Then
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 6).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 6).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                        End If
                    Next
                    ' The 022/032/042 choices go only to report 06 on the print service, with no
                    ' Excel branch.
                    pattern = "10"
                    Using svc As New SBR015Service
                        svc.PrintReport_06(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                    End Using

                ElseIf Me.rbt032.Checked Then
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 7).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 7).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                        End If
                    Next
                    pattern = "11"
                    Using svc As New SBR015Service
                        svc.PrintReport_06(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                    End Using

                ElseIf Me.rbt042.Checked Then
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 6).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 7).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 6).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                            printListGameNo2.Add((Me.spd02.Cells(i, 7).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                        End If
                    Next
                    pattern = "12"
                    Using svc As New SBR015Service
                        svc.PrintReport_06(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                    End Using

                ElseIf Me.rbt023.Checked Then
                    ' The 023/033/043 choices use report 05 with the same key building as
                    ' 021/031/041.
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 6).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 6).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                        End If
                    Next

                    If iExcelOut Then
                        'Excel出力
                        Using svc As New SBR015EXCELService
                            svc.PrintReport_05(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2)
                        End Using
                    Else
                        Using svc As New SBR015Service
                            svc.PrintReport_05(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                        End Using
                    End If
                    pattern = "13"

                ElseIf Me.rbt033.Checked Then
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 7).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 7).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                        End If
                    Next

                    If iExcelOut Then
                        'Excel出力
                        Using svc As New SBR015EXCELService
                            svc.PrintReport_05(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2)
                        End Using
                    Else
                        Using svc As New SBR015Service
                            svc.PrintReport_05(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                        End Using
                    End If
                    pattern = "14"

                ElseIf Me.rbt043.Checked Then
                    For i = 1 To Me.spd02.Rows.Count - 1
                        If CBool(spd02.Cells(i, 0).Value) = True Then
                            printListGameNo.Add(Me.spd02.Cells(i, 1).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 6).Value)
                            printListTeamNo.Add(Me.spd02.Cells(i, 7).Value)
                            sGameNO = Me.spd02.Cells(i, 2).Value.ToString.Substring(0, 10)
                            printListGameNo2.Add((Me.spd02.Cells(i, 6).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)
                            printListGameNo2.Add((Me.spd02.Cells(i, 7).Value).ToString & "-" & (Me.spd02.Cells(i, 1).Value).ToString)

                        End If
                    Next

                    If iExcelOut Then
                        'Excel出力
                        Using svc As New SBR015EXCELService
                            svc.PrintReport_05(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2)
                        End Using
                    Else
                        Using svc As New SBR015Service
                            svc.PrintReport_05(printListTeamNo, Integer.Parse(printListGameNo(0).ToString), sGameNO, printListGameNo2, isEngFg)
                        End Using
                    End If
                    pattern = "15"

                ElseIf Me.rbt051.Checked Then
                    ' Report 07 takes no selection; only the language flag is passed.
                    Using svc As New SBR015Service
                        svc.PrintReport_07(isEngFg)
                    End Using
                    pattern = "16"

                ElseIf Me.rbt052.Checked Then
                    Using svc As New SBR015Service
                        ' The threshold text loaded by GetTaikaiJyoho must parse as an integer or
                        ' Integer.Parse throws.
                        svc.PrintReport_08(Integer.Parse(txtKiteiIninng.Text), isEngFg)
                    End Using
                    pattern = "17"

                Else
                    ' No report radio button is checked, so message E1102 is shown and "0" is
                    ' returned.
                    Me.MessageProvider("E1102").Show()
                    pattern = "0"
                End If


        End Select

    End Sub

    ''' <summary>
    ''' Sets column 0 and the "1"/"0" flag in column 3 together for every team row from 1 up, so the
    ''' flag that PrintPattern_Check reads matches the checkboxes.
    ''' </summary>
    Private Sub chk01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk01.Click

        Dim i As Integer

        If Me.chk01.Checked = True Then
            For i = 1 To spd01.Rows.Count - 1
                spd01.Cells(i, 0).Value = True
                spd01.Cells(i, 3).Value = "1"
            Next
        Else
            For i = 1 To spd01.Rows.Count - 1
                spd01.Cells(i, 0).Value = False
                spd01.Cells(i, 3).Value = "0"
            Next
        End If
    End Sub

    ''' <summary>
    ''' Forwards key presses to the shared function-key helper with the print, Excel and close
    ''' buttons in its button slots.
    ''' </summary>
    Private Sub SBR015_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        NCCommon.functionKey_ButtonClick(e, Me.btnPrint, , , , , , Me.btnExcel, , , , , Me.btnClose)

    End Sub
    ''' <summary>
    ''' Copies the row's column 0 checkbox into column 3 as "1" or "0", which is the flag the team
    ''' reports read.
    ''' </summary>
    Private Sub spd01_CellClick(ByVal sender As System.Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellClick

        If CBool(Me.spd01.Cells(e.Row, 0).Value) = True Then

            Me.spd01.Cells(e.Row, 3).Value = "1"
        Else
            Me.spd01.Cells(e.Row, 3).Value = "0"
        End If

    End Sub

    ''' <summary>
    ''' The team-based choices (011–013) show the team grid and hide the game grid; the
    ''' btnExcel.Enabled set here is then recalculated by EngEnable.
    ''' </summary>
    Private Sub rbt011_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt011.Click
        Me.chk01.Visible = True
        Me.grp02.Visible = True
        Me.spd01.Visible = True
        Me.lbl01.Visible = True
        Me.grp03.Visible = False
        Me.spd02.Visible = False
        Me.btnALL.Visible = False
        ' EngEnable at the end of each handler overrides this setting by language, so only its
        ' result counts.
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    Private Sub rbt012_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt012.Click
        Me.chk01.Visible = True
        Me.grp02.Visible = True
        Me.spd01.Visible = True
        Me.lbl01.Visible = True
        Me.grp03.Visible = False
        Me.spd02.Visible = False
        Me.btnALL.Visible = False
        Me.btnExcel.Enabled = False
        EngEnable()
    End Sub

    Private Sub rbt013_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt013.Click
        Me.chk01.Visible = True
        Me.grp02.Visible = True
        Me.spd01.Visible = True
        Me.lbl01.Visible = True
        Me.grp03.Visible = False
        Me.spd02.Visible = False
        Me.btnALL.Visible = False
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    ''' <summary>
    ''' The game-based choices (021–043) swap in spd02 and the select-all button btnALL.
    ''' </summary>
    Private Sub rbt021_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt021.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    Private Sub rbt022_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt022.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = False
        EngEnable()
    End Sub

    Private Sub rbt023_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt023.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = True
        EngEnable()

    End Sub

    Private Sub rbt031_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt031.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    Private Sub rbt032_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt032.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = False
        EngEnable()
    End Sub

    Private Sub rbt033_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt033.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    Private Sub rbt041_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt041.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    Private Sub rbt042_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt042.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = False
        EngEnable()
    End Sub

    Private Sub rbt043_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt043.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.lbl01.Visible = False
        Me.grp03.Visible = True
        Me.spd02.Visible = True
        Me.btnALL.Visible = True
        Me.btnExcel.Enabled = True
        EngEnable()
    End Sub

    ''' <summary>
    ''' rbt051 and rbt052 need no grid, so both grids and their controls are hidden.
    ''' </summary>
    Private Sub rbt051_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt051.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.grp03.Visible = False
        Me.spd02.Visible = False
        Me.btnALL.Visible = False
        Me.lbl01.Visible = False
        Me.btnExcel.Enabled = False
        EngEnable()
    End Sub
    Private Sub rbt052_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbt052.Click
        Me.chk01.Visible = False
        Me.grp02.Visible = False
        Me.spd01.Visible = False
        Me.grp03.Visible = False
        Me.spd02.Visible = False
        Me.btnALL.Visible = False
        Me.lbl01.Visible = False
        Me.btnExcel.Enabled = False
        Call EngEnable()
    End Sub

    ''' <summary>
    ''' Same flow as btnPrint_Click but with iExcelOut = True, so the EXCEL service is used where a
    ''' branch offers it.
    ''' </summary>
    Private Sub btnExcel_Click(sender As Object, e As EventArgs) Handles btnExcel.Click
        Dim iPrint_patern As String = String.Empty

        Me.Cursor = Cursors.WaitCursor
        Call PrintPattern_Check(iPrint_patern, True, Me.Cmb001.Text)
        Me.Cursor = Cursors.Default

        If iPrint_patern = "0" Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Toggles all game checkboxes together, using row 1 as the reference.
    ''' </summary>
    Private Sub btnALL_Click(sender As Object, e As EventArgs) Handles btnALL.Click

        '試合情報がない場合
        Dim tbl As DataTable = spd02.MappingProvider("GameInfoList").ExportDataTable()
        ' With an empty or missing game table there are no rows to toggle.
        If IsNothing(tbl) OrElse tbl.Rows.Count = 0 Then
            Exit Sub
        End If

        Dim i As Integer
        ' Redrawing is paused while every row changes and turned back on afterwards.
        spd02.AutoRedraw = False
        ' If row 1 is checked, every row is cleared; otherwise every row is checked, e.g. rows 1
        ' and 3 checked become all unchecked, and rows 2 and 3 checked become all checked.
        If Me.spd02.Cells(1, 0).Value.ToString = "True" Then
            For i = 1 To Me.spd02.Rows.Count - 1
                spd02.Cells(i, 0).Value = False
            Next
        Else
            For i = 1 To Me.spd02.Rows.Count - 1
                spd02.Cells(i, 0).Value = True
            Next
        End If
        spd02.AutoRedraw = True

    End Sub

    ' 印刷可否設定
    Private Sub EngEnable()

        ' In English, Excel is always disabled, and Print is also disabled for rbt012, 022, 032,
        ' 042, 051 and 052.
        If Me.Cmb001.Text = "英語" Then
            If Me.rbt012.Checked Then
                Me.btnPrint.Enabled = False
            ElseIf Me.rbt022.Checked Then
                Me.btnPrint.Enabled = False
            ElseIf Me.rbt032.Checked Then
                Me.btnPrint.Enabled = False
            ElseIf Me.rbt042.Checked Then
                Me.btnPrint.Enabled = False
            ElseIf Me.rbt051.Checked Then
                Me.btnPrint.Enabled = False
            ElseIf Me.rbt052.Checked Then
                Me.btnPrint.Enabled = False
            Else
                Me.btnPrint.Enabled = True
            End If
            Me.btnExcel.Enabled = False
        Else
            ' In Japanese, Print is always enabled, and Excel is enabled except for those same six
            ' print-only or no-Excel choices.
            Me.btnPrint.Enabled = True
            Me.btnExcel.Enabled = True
            If Me.rbt012.Checked Then
                Me.btnExcel.Enabled = False
            ElseIf Me.rbt022.Checked Then
                Me.btnExcel.Enabled = False
            ElseIf Me.rbt032.Checked Then
                Me.btnExcel.Enabled = False
            ElseIf Me.rbt042.Checked Then
                Me.btnExcel.Enabled = False
            ElseIf Me.rbt051.Checked Then
                Me.btnExcel.Enabled = False
            ElseIf Me.rbt052.Checked Then
                Me.btnExcel.Enabled = False
            End If

        End If
    End Sub

    ''' <summary>
    ''' Both the index and the text events recalculate the buttons, so any change of language text
    ''' updates them.
    ''' </summary>
    Private Sub Cmb001_SelectedIndexChanged(sender As Object, e As EventArgs) Handles Cmb001.SelectedIndexChanged
        EngEnable()
    End Sub

    Private Sub Cmb001_TextChanged(sender As Object, e As EventArgs) Handles Cmb001.TextChanged
        EngEnable()
    End Sub
#End Region


End Class
