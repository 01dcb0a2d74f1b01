' Builds and previews a game report for one game number. PrintReport loads that game's rows and
' fills each row in place from a series of lookups: tournament name and venue, hit and error
' counts, win/draw strings, a review text, the 仮名 of each official, and player lists built from
' code strings. A second pass folds some columns into others. The finished rows are merged into
' the typed dataset bound to the Crystal report, which is shown in a modal preview. convertSyohai
' and ConverHonsu rewrite a code string ByRef into the mark or suffix joined to a player name, and
' each data helper opens its own DAO for a single query.
Imports NCCommonLib
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports NC.Fx.Utilities
Imports NC.Fx.Data

''' <summary>
''' Implements IDisposable so callers can wrap the service in Using; Dispose releases nothing and
''' only sets a flag.
''' </summary>
Public Class SBR008Service : Implements IDisposable

    ''' <summary>
    ''' Message lookup used only to show message E0042 when GetSokuhou returns no rows.
    ''' </summary>
    Private _MessageProvider As New NC.Fx.Utilities.Message.MessageProvider

#Region "帳票出力メソッド"
    ''' <summary>
    ''' 帳票出力処理
    ''' </summary>
    ''' <param name="gameNo">試合番号</param>
    ''' <remarks></remarks>
    Friend Function PrintReport(ByVal gameNo As Integer) As Boolean

        ' The report object is created before the Try so that the Finally can dispose it on every
        ' exit. That includes the early False return when there are no rows and any exception
        ' thrown by a lookup or an Integer.Parse call, since there is no Catch.
        Dim _rpt As ReportClass = New SBR008Report()
        Try
        ' Typed dataset that receives the finished rows through Merge at the end and is passed to
        ' the report as its data source.
        Dim _ds As New dsListWork
        ' The one table mutated throughout; every derived value is written into its rows before
        ' the merge, and later steps may overwrite what earlier ones wrote.
        Dim dtSokuhou As DataTable = Nothing
        Dim dtSensyu As DataTable = Nothing
        ' These New tables are only placeholders; each is replaced by a helper's return value
        ' inside the row loop, and a Nothing or empty return just skips that step.
        Dim dtSinpanKirokuinKana As New DataTable
        Dim dtSensyuSeiseki As New DataTable
        Dim dtSenpyo As New DataTable
        Dim dtAndaShissaku As New DataTable
        ' Shared by every player loop below; each For resets it, and the extra-base blocks test i
        ' = 0 to decide whether to start a fresh labelled list or append to it.
        Dim i As Integer = 0
        Dim dtTaikai As New DataTable
        ' Holds a code read from a player row, then, after convertSyohai or ConverHonsu rewrites
        ' it ByRef, the text joined to that player's name.
        Dim SyohaiPt As String

        '速報情報取得
        dtSokuhou = GetSokuhou(gameNo)

        '対象データなし
        If dtSokuhou.Rows.Count = 0 Then
            ' With no rows, message E0042 is shown and False is returned without opening the
            ' preview; the Finally still disposes the report.
            Call _MessageProvider.Item("E0042").Show()
            Return False
        End If

        '大会名 
        Dim strEnkaimei As String = GetTaikaimei()

        '大会情報取得
        dtTaikai = GetTaikaimeiData()

        '対象データあり
        If Not dtSokuhou Is Nothing Then
            ' dtTaikai.Rows(0) is read for every game row, so the tournament table must hold at
            ' least one row whenever game rows exist. The tournament table is queried twice: once
            ' inside GetTaikaimei for the name, and once here for 会場所在地 and 試合形式.
            If dtSokuhou.Rows.Count <> 0 Then
                ' Each game row is completed independently, and every step writes only into
                ' dtSokuhou.Rows(y).
                For y As Integer = 0 To dtSokuhou.Rows.Count - 1
                    '会場の所在の所有している為、
                    dtSokuhou.Rows(y).Item("会場所在地") = dtTaikai.Rows(0).Item("会場所在地").ToString

                    ' First source for hits and errors is row 0 of GetSensyuSeiseki for the 先攻
                    ' team; any further rows are ignored. A blank or non-numeric 安打 or 失策 makes
                    ' Integer.Parse throw, which ends the whole report.
                    dtSensyuSeiseki = GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(y).Item("試合番号").ToString), Integer.Parse(dtSokuhou.Rows(y).Item("先攻チーム番号").ToString))
                    If Not dtSensyuSeiseki Is Nothing Then
                        If dtSensyuSeiseki.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("先攻安打数") = Integer.Parse(dtSensyuSeiseki.Rows(0).Item("安打").ToString)
                            dtSokuhou.Rows(y).Item("先攻失策数") = Integer.Parse(dtSensyuSeiseki.Rows(0).Item("失策").ToString)
                        End If
                    End If

                    ' Same lookup for the 後攻 team, filling the 後攻 hit and error columns.
                    dtSensyuSeiseki = GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(y).Item("試合番号").ToString), Integer.Parse(dtSokuhou.Rows(y).Item("後攻チーム番号").ToString))
                    If Not dtSensyuSeiseki Is Nothing Then
                        If dtSensyuSeiseki.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("後攻安打数") = Integer.Parse(dtSensyuSeiseki.Rows(0).Item("安打").ToString)
                            dtSokuhou.Rows(y).Item("後攻失策数") = Integer.Parse(dtSensyuSeiseki.Rows(0).Item("失策").ToString)
                        End If
                    End If
                    ' Second source, keyed by game number and the row's 年月日 text. When it returns
                    ' a row, it overwrites all four hit and error columns set above, and a blank
                    ' value becomes 0 rather than keeping the earlier figure. Example:
                    ' GetSensyuSeiseki gives 安打 7 and this row has 先安打 blank, so 先攻安打数 ends as 0.
                    dtAndaShissaku = Get_Sokuho_Anda_shissaku(Integer.Parse(dtSokuhou.Rows(y).Item("試合番号").ToString), dtSokuhou.Rows(y).Item("年月日").ToString)
                    '安打数
                    If Not dtAndaShissaku Is Nothing Then
                        If dtAndaShissaku.Rows.Count <> 0 Then
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先安打").ToString) Then
                                dtSokuhou.Rows(y).Item("先攻安打数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先安打").ToString)
                            Else
                                dtSokuhou.Rows(y).Item("先攻安打数") = Integer.Parse("0".ToString)
                            End If

                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先失策").ToString) Then
                                dtSokuhou.Rows(y).Item("先攻失策数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先失策").ToString)
                            Else
                                dtSokuhou.Rows(y).Item("先攻失策数") = Integer.Parse("0".ToString)
                            End If


                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後安打").ToString) Then
                                dtSokuhou.Rows(y).Item("後攻安打数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後安打").ToString)
                            Else
                                dtSokuhou.Rows(y).Item("後攻安打数") = Integer.Parse("0".ToString)
                            End If

                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後失策").ToString) Then
                                dtSokuhou.Rows(y).Item("後攻失策数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後失策").ToString)
                            Else
                                dtSokuhou.Rows(y).Item("後攻失策数") = Integer.Parse("0".ToString)
                            End If

                            '   03/01/12 Start
                            '勝敗数
                            dtSokuhou.Rows(y).Item("先攻勝敗") = ""
                            ' Both record strings are cleared whenever the second source returned
                            ' a row, even if the 試合形式 test below fails, so they then stay empty.
                            dtSokuhou.Rows(y).Item("後攻勝敗") = ""

                            ' Compares with the full-width digit "１", not "1"; only that value
                            ' clears コメント and builds the record strings.
                            If dtTaikai.Rows(0).Item("試合形式").ToString = "１" Then

                                dtSokuhou.Rows(y).Item("コメント") = ""

                                ' Each count appends "n勝 ", "n敗 " or "n分 " in that order, using 0
                                ' when blank, while the numeric column such as 先勝数 is written only
                                ' when the source is non-blank. Example: 先勝数 2, 先敗数 blank and 先分数
                                ' 1 give 先攻勝敗 "2勝 0敗 1分 ", trailing space included.
                                If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                                    dtSokuhou.Rows(y).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                                    dtSokuhou.Rows(y).Item("先攻勝敗") = dtSokuhou.Rows(y).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "勝 "
                                Else
                                    dtSokuhou.Rows(y).Item("先攻勝敗") = dtSokuhou.Rows(y).Item("先攻勝敗").ToString & Integer.Parse("0".ToString) & "勝 "
                                End If


                                If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                                    dtSokuhou.Rows(y).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                                    dtSokuhou.Rows(y).Item("先攻勝敗") = dtSokuhou.Rows(y).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "敗 "
                                Else
                                    dtSokuhou.Rows(y).Item("先攻勝敗") = dtSokuhou.Rows(y).Item("先攻勝敗").ToString & Integer.Parse("0".ToString) & "敗 "
                                End If

                                If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                                    dtSokuhou.Rows(y).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                                    dtSokuhou.Rows(y).Item("先攻勝敗") = dtSokuhou.Rows(y).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "分 "
                                Else
                                    dtSokuhou.Rows(y).Item("先攻勝敗") = dtSokuhou.Rows(y).Item("先攻勝敗").ToString & Integer.Parse("0".ToString) & "分 "
                                End If

                                ' The 後攻 side repeats the same three appends into 後攻勝敗 and the 後
                                ' count columns.
                                If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                                    dtSokuhou.Rows(y).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                                    dtSokuhou.Rows(y).Item("後攻勝敗") = dtSokuhou.Rows(y).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "勝 "
                                Else
                                    dtSokuhou.Rows(y).Item("後攻勝敗") = dtSokuhou.Rows(y).Item("後攻勝敗").ToString & Integer.Parse("0".ToString) & "勝 "
                                End If

                                If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                                    dtSokuhou.Rows(y).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                                    dtSokuhou.Rows(y).Item("後攻勝敗") = dtSokuhou.Rows(y).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "敗 "
                                Else
                                    dtSokuhou.Rows(y).Item("後攻勝敗") = dtSokuhou.Rows(y).Item("後攻勝敗").ToString & Integer.Parse("0".ToString) & "敗 "
                                End If

                                If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                                    dtSokuhou.Rows(y).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                                    dtSokuhou.Rows(y).Item("後攻勝敗") = dtSokuhou.Rows(y).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "分 "
                                Else
                                    dtSokuhou.Rows(y).Item("後攻勝敗") = dtSokuhou.Rows(y).Item("後攻勝敗").ToString & Integer.Parse("0".ToString) & "分 "
                                End If
                            End If
                            '   03/01/12 End            

                        End If
                    End If


                    ' The review is taken from the 先攻 team first. The 後攻 team is tried only when
                    ' that query returns an empty table; if the first call returns Nothing, no
                    ' second lookup happens. 戦評内容 is cut by Left to its first 250 characters in
                    ' both branches.
                    dtSenpyo = GetSenpyo(Integer.Parse(dtSokuhou.Rows(y).Item("試合番号").ToString), Integer.Parse(dtSokuhou.Rows(y).Item("先攻チーム番号").ToString))
                    If Not dtSenpyo Is Nothing Then
                        If dtSenpyo.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("戦評タイトル") = dtSenpyo.Rows(0).Item("戦評タイトル").ToString
                            dtSokuhou.Rows(y).Item("戦評内容") = Left(dtSenpyo.Rows(0).Item("戦評内容").ToString, 250)
                        Else
                            dtSenpyo = GetSenpyo(Integer.Parse(dtSokuhou.Rows(y).Item("試合番号").ToString), Integer.Parse(dtSokuhou.Rows(y).Item("後攻チーム番号").ToString))
                            If Not dtSenpyo Is Nothing Then
                                If dtSenpyo.Rows.Count <> 0 Then
                                    dtSokuhou.Rows(y).Item("戦評タイトル") = dtSenpyo.Rows(0).Item("戦評タイトル").ToString
                                    dtSokuhou.Rows(y).Item("戦評内容") = Left(dtSenpyo.Rows(0).Item("戦評内容").ToString, 250)
                                End If
                            End If
                        End If
                    End If

                    ' Every row gets the same 大会名, read once before the loop.
                    dtSokuhou.Rows(y).Item("大会名") = strEnkaimei

                    '   2002/12/18
                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("球審").ToString)
                    ' Each official's name column is looked up by its text. When a row is found,
                    ' that row's first 仮名 goes into the matching カナ column; otherwise the カナ
                    ' column keeps what GetSokuhou returned. The same pattern repeats for the
                    ' seven name columns that follow.
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("球審カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("一塁塁審").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("一塁塁審カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("二塁塁審").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("二塁塁審カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("三塁塁審").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("三塁塁審カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("記録員").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("記録員カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("放送員").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("放送員カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("副審１").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("副審１カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    dtSinpanKirokuinKana = GetSinpanKirokuinKana(dtSokuhou.Rows(y).Item("副審２").ToString)
                    If Not dtSinpanKirokuinKana Is Nothing Then
                        If dtSinpanKirokuinKana.Rows.Count <> 0 Then
                            dtSokuhou.Rows(y).Item("副審２カナ") = dtSinpanKirokuinKana.Rows(0).Item("仮名").ToString
                        End If
                    End If

                    '''' 前パスに設定
                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("先攻チーム番号").ToString, _
                                            "0", _
                                            "0")

                    ' Player lists call GetSensyu with the 先攻 team and "0" as the third argument,
                    ' and a fourth argument from "0" to "4" that selects the list written to each
                    ' column. Every returned row is rechecked against the game and team number
                    ' before use, and non-matching rows are skipped.
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                '試合番号、チーム番号比較をする
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("先攻チーム番号").ToString Then
                                    SyohaiPt = dtSensyu.Rows(i).Item("勝敗投手").ToString
                                    convertSyohai(SyohaiPt)
                                    dtSokuhou.Rows(y).Item("先攻投手") = dtSokuhou.Rows(y).Item("先攻投手").ToString & vbNewLine & SyohaiPt & dtSensyu.Rows(i).Item("選手名称").ToString
                                End If
                            Next
                        End If
                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("先攻チーム番号").ToString, _
                                            "0", _
                                            "1")

                    ' For list "1", each matching name goes into 先攻捕手 after a line break and a
                    ' full-width space, which stands where pitcher lines carry their one-character
                    ' mark.
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("先攻チーム番号").ToString Then
                                    dtSokuhou.Rows(y).Item("先攻捕手") = dtSokuhou.Rows(y).Item("先攻捕手").ToString & vbNewLine & "　" & dtSensyu.Rows(i).Item("選手名称").ToString
                                End If
                            Next
                        End If
                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("先攻チーム番号").ToString, _
                                            "0", _
                                            "2")

                    ' List "2" fills 先攻本塁打. The row at index 0 replaces the column with "(本)", the
                    ' name and the ConverHonsu suffix, and later rows append a line break, an
                    ' indent and name plus suffix.
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("先攻チーム番号").ToString Then

                                    '  03/01/12 Start
                                    SyohaiPt = dtSensyu.Rows(i).Item("本数").ToString
                                    ConverHonsu(SyohaiPt)

                                    If i = 0 Then
                                        dtSokuhou.Rows(y).Item("先攻本塁打") = "(本)" & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    Else
                                        ' The indent is a half-width space, a full-width space and
                                        ' a half-width space. That is the same display width as
                                        ' the "(本)" label when full-width characters count double,
                                        ' so later names line up under the first one.
                                        dtSokuhou.Rows(y).Item("先攻本塁打") = dtSokuhou.Rows(y).Item("先攻本塁打").ToString & vbNewLine & " 　 " & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    End If
                                    '  03/01/12 End

                                End If
                            Next
                        End If
                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                        dtSokuhou.Rows(y).Item("先攻チーム番号").ToString, _
                                        "0", "3")


                    '03/01/12 Start
                    If Not dtSensyu Is Nothing Then
                        ' List "3" builds 先攻三塁打 the same way, with the label "(三)".
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("先攻チーム番号").ToString Then

                                    SyohaiPt = dtSensyu.Rows(i).Item("本数").ToString
                                    ConverHonsu(SyohaiPt)

                                    If i = 0 Then
                                        dtSokuhou.Rows(y).Item("先攻三塁打") = "(三)" & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    Else
                                        dtSokuhou.Rows(y).Item("先攻三塁打") = dtSokuhou.Rows(y).Item("先攻三塁打").ToString & vbNewLine & " 　 " & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    End If

                                End If
                            Next
                        End If

                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                        dtSokuhou.Rows(y).Item("先攻チーム番号").ToString, _
                                        "0", _
                                        "4")
                    ' List "4" builds 先攻二塁打 with the label "(二)".
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("先攻チーム番号").ToString Then

                                    SyohaiPt = dtSensyu.Rows(i).Item("本数").ToString
                                    ConverHonsu(SyohaiPt)

                                    If i = 0 Then
                                        dtSokuhou.Rows(y).Item("先攻二塁打") = "(二)" & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    Else
                                        dtSokuhou.Rows(y).Item("先攻二塁打") = dtSokuhou.Rows(y).Item("先攻二塁打").ToString & vbNewLine & " 　 " & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    End If

                                End If
                            Next
                        End If
                    End If
                    '  03/01/12 End

                    '''' 後パスに設定
                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("後攻チーム番号").ToString, _
                                            "1", _
                                            "0")

                    ' The 後攻 blocks mirror the 先攻 ones: "1" as the third argument, 後攻チーム番号 as both
                    ' the query key and the match check, and results written to the 後攻 columns.
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("後攻チーム番号").ToString Then
                                    SyohaiPt = dtSensyu.Rows(i).Item("勝敗投手").ToString
                                    convertSyohai(SyohaiPt)
                                    dtSokuhou.Rows(y).Item("後攻投手") = dtSokuhou.Rows(y).Item("後攻投手").ToString & vbNewLine & SyohaiPt & dtSensyu.Rows(i).Item("選手名称").ToString
                                End If
                            Next
                        End If
                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("後攻チーム番号").ToString, _
                                            "1", _
                                            "1")


                    ' 後攻 catchers are appended after a line break and a full-width space, as on
                    ' the 先攻 side.
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("後攻チーム番号").ToString Then
                                    dtSokuhou.Rows(y).Item("後攻捕手") = dtSokuhou.Rows(y).Item("後攻捕手").ToString & vbNewLine & "　" & dtSensyu.Rows(i).Item("選手名称").ToString
                                End If
                            Next
                        End If
                    End If



                    '  03/01/12 Start
                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("後攻チーム番号").ToString, _
                                            "1", _
                                            "2")
                    ' 後攻 home runs, triples and doubles follow with the same index-0 labels and
                    ' indentation as the 先攻 lists.
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then

                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("後攻チーム番号").ToString Then

                                    SyohaiPt = dtSensyu.Rows(i).Item("本数").ToString
                                    ConverHonsu(SyohaiPt)

                                    If i = 0 Then
                                        dtSokuhou.Rows(y).Item("後攻本塁打") = "(本)" & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    Else
                                        dtSokuhou.Rows(y).Item("後攻本塁打") = dtSokuhou.Rows(y).Item("後攻本塁打").ToString & vbNewLine & " 　 " & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt

                                    End If

                                End If
                            Next
                        End If

                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("後攻チーム番号").ToString, _
                                            "1", _
                                            "3")
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then

                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("後攻チーム番号").ToString Then
                                    SyohaiPt = dtSensyu.Rows(i).Item("本数").ToString
                                    ConverHonsu(SyohaiPt)

                                    If i = 0 Then
                                        dtSokuhou.Rows(y).Item("後攻三塁打") = "(三)" & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    Else
                                        dtSokuhou.Rows(y).Item("後攻三塁打") = dtSokuhou.Rows(y).Item("後攻三塁打").ToString & vbNewLine & " 　 " & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt

                                    End If

                                End If
                            Next
                        End If
                    End If

                    dtSensyu = GetSensyu(dtSokuhou.Rows(y).Item("試合番号").ToString, _
                                            dtSokuhou.Rows(y).Item("後攻チーム番号").ToString, _
                                            "1", _
                                            "4")
                    If Not dtSensyu Is Nothing Then
                        If dtSensyu.Rows.Count <> 0 Then
                            For i = 0 To dtSensyu.Rows.Count - 1
                                If dtSensyu.Rows(i).Item("試合番号").ToString = dtSokuhou.Rows(y).Item("試合番号").ToString And _
                                 dtSensyu.Rows(i).Item("チーム番号").ToString = dtSokuhou.Rows(y).Item("後攻チーム番号").ToString Then
                                    SyohaiPt = dtSensyu.Rows(i).Item("本数").ToString
                                    ConverHonsu(SyohaiPt)


                                    If i = 0 Then
                                        dtSokuhou.Rows(y).Item("後攻二塁打") = "(二)" & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt
                                    Else
                                        dtSokuhou.Rows(y).Item("後攻二塁打") = dtSokuhou.Rows(y).Item("後攻二塁打").ToString & vbNewLine & " 　 " & dtSensyu.Rows(i).Item("選手名称").ToString & SyohaiPt

                                    End If

                                End If
                            Next
                        End If


                    End If
                    '  03/03/12 End

                Next
            End If
        End If


        For x As Integer = 0 To dtSokuhou.Rows.Count - 1
            dtSokuhou.Rows(x).Item("先攻投手") = "（投　手）" & dtSokuhou.Rows(x).Item("先攻投手").ToString & vbNewLine & vbNewLine & "（捕　手）" & dtSokuhou.Rows(x).Item("先攻捕手").ToString
            dtSokuhou.Rows(x).Item("後攻投手") = "（投　手）" & dtSokuhou.Rows(x).Item("後攻投手").ToString & vbNewLine & vbNewLine & "（捕　手）" & dtSokuhou.Rows(x).Item("後攻捕手").ToString

            ' The extra-base lists are folded into the 本塁打 column. 本塁打 and 三塁打 are included only
            ' when non-empty, while 二塁打 is always appended, after a line break when something
            ' precedes it. Example: "(本)A", an empty 三塁打 and "(二)B" give "(本)A" CRLF "(二)B"; with
            ' all three empty the result is an empty string.
            If (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("先攻本塁打").ToString)) And (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("先攻三塁打").ToString)) Then
                dtSokuhou.Rows(x).Item("先攻本塁打") = dtSokuhou.Rows(x).Item("先攻本塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("先攻三塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("先攻二塁打").ToString
            ElseIf (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("先攻本塁打").ToString)) And (String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("先攻三塁打").ToString)) Then
                dtSokuhou.Rows(x).Item("先攻本塁打") = dtSokuhou.Rows(x).Item("先攻本塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("先攻二塁打").ToString
            ElseIf (String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("先攻本塁打").ToString)) And (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("先攻三塁打").ToString)) Then
                dtSokuhou.Rows(x).Item("先攻本塁打") = dtSokuhou.Rows(x).Item("先攻三塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("先攻二塁打").ToString
            Else
                dtSokuhou.Rows(x).Item("先攻本塁打") = dtSokuhou.Rows(x).Item("先攻二塁打").ToString
            End If

            ' Same folding for the 後攻 columns; the three cases and the fallback match the 先攻 ones.
            If (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("後攻本塁打").ToString)) And (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("後攻三塁打").ToString)) Then
                dtSokuhou.Rows(x).Item("後攻本塁打") = dtSokuhou.Rows(x).Item("後攻本塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("後攻三塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("後攻二塁打").ToString
            ElseIf (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("後攻本塁打").ToString)) And (String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("後攻三塁打").ToString)) Then
                dtSokuhou.Rows(x).Item("後攻本塁打") = dtSokuhou.Rows(x).Item("後攻本塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("後攻二塁打").ToString
            ElseIf (String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("後攻本塁打").ToString)) And (Not String.IsNullOrEmpty(dtSokuhou.Rows(x).Item("後攻三塁打").ToString)) Then
                dtSokuhou.Rows(x).Item("後攻本塁打") = dtSokuhou.Rows(x).Item("後攻三塁打").ToString & vbNewLine & dtSokuhou.Rows(x).Item("後攻二塁打").ToString
            Else
                dtSokuhou.Rows(x).Item("後攻本塁打") = dtSokuhou.Rows(x).Item("後攻二塁打").ToString
            End If

        Next
        '用紙の設定
        _rpt.PrintOptions.PaperOrientation = PaperOrientation.Portrait

        'データをマージする
        _ds.dtSBR008.Merge(dtSokuhou)
        ' The report reads the typed table dtSBR008 filled by Merge, not dtSokuhou itself, so any
        ' column the layout needs must be present there.
        _rpt.SetDataSource(_ds)
        '帳票プレビュー
        Using _preview As New AbsReportPreview
            ' ShowDialog blocks until the user closes the preview. Using then disposes the form,
            ' and only after that does the Finally dispose the report, which the preview holds
            ' through _cr.
            With _preview
                .Text = "大会速報"
                ._cr = _rpt
                ' The same title is given to the window caption and to _pdfFileName.
                ._pdfFileName = "大会速報"
                .ShowDialog()
            End With
        End Using

        ' True only means the preview was opened and closed; it does not report whether anything
        ' was printed or exported.
        Return True
        Finally
            ' Runs on every exit path, including the early False return and exceptions.
            _rpt.Dispose()
        End Try

    End Function

    ''' <summary>
    ''' Rewrites the argument in place: "1" becomes ○, "2" becomes ●, and anything else, blank
    ''' included, becomes a full-width space. Every pitcher line therefore starts with exactly one
    ''' full-width character.
    ''' </summary>
    Private Sub convertSyohai(ByRef syohai As String)
        If syohai = "1" Then
            syohai = "○"
        ElseIf syohai = "2" Then
            syohai = "●"
        Else
            syohai = "　"
        End If

    End Sub

    ''' <summary>
    ''' Rewrites a count in place into the suffix placed after a name. "1" becomes empty so a single
    ''' count shows no mark, and "2" to "20" become ② to ⑳. Any other value, such as "0", "21", "02"
    ''' or blank, is left unchanged because there is no Case Else.
    ''' </summary>
    Private Sub ConverHonsu(ByRef honsu As String)

        Select Case honsu
            Case "1"
                honsu = ""
            Case "2"
                honsu = "②"
            Case "3"
                honsu = "③"
            Case "4"
                honsu = "④"
            Case "5"
                honsu = "⑤"
            Case "6"
                honsu = "⑥"
            Case "7"
                honsu = "⑦"
            Case "8"
                honsu = "⑧"
            Case "9"
                honsu = "⑨"
            Case "10"
                honsu = "⑩"
            Case "11"
                honsu = "⑪"
            Case "12"
                honsu = "⑫"
            Case "13"
                honsu = "⑬"
            Case "14"
                honsu = "⑭"
            Case "15"
                honsu = "⑮"
            Case "16"
                honsu = "⑯"
            Case "17"
                honsu = "⑰"
            Case "18"
                honsu = "⑱"
            Case "19"
                honsu = "⑲"
            Case "20"
                honsu = "⑳"
        End Select

    End Sub

    ''' <summary>
    ''' Returns the 大会名 of the tournament table's first row, or String.Empty when it has no rows; it
    ''' queries through GetTaikaimeiData, so each call is a fresh read.
    ''' </summary>
    Private Function GetTaikaimei() As String
        Dim dt As DataTable
        dt = GetTaikaimeiData()
        If dt.Rows.Count = 0 Then
            Return String.Empty
        End If

        Return dt.Rows(0).Item("大会名").ToString
    End Function
#End Region

#Region "データを取得する"
    ''' <summary>
    ''' Each helper in this region creates its DAO in a Using block and assigns the query result to
    ''' the function name as its return value. The DAO is disposed as the block ends, so every
    ''' lookup in PrintReport's row loop opens and closes its own DAO.
    ''' </summary>
    Friend Function GetTaikaimeiData() As DataTable
        Using _dao As New Dao_TAIKAIMEI
            GetTaikaimeiData = _dao.FillAll
        End Using
    End Function

    ''' <summary>
    ''' Rows for one game number; PrintReport shows E0042 and stops when this table is empty.
    ''' </summary>
    Friend Function GetSokuhou(ByVal gameNo As Integer) As DataTable
        Using _dao As New Dao_report
            GetSokuhou = _dao.Get_sokuhouData(gameNo)
        End Using
    End Function

    ''' <summary>
    ''' Unlike the other helpers it takes strings, so PrintReport passes 試合番号 and team numbers as
    ''' text without parsing them; the last two arguments are the codes given at the call sites.
    ''' </summary>
    Friend Function GetSensyu(ByVal gameNo As String, _
                                ByVal teamno As String, _
                                ByVal senkoukoukou As String, _
                                ByVal kubun As String) As DataTable

        Using _dao As New Dao_report
            '選手を取得
            GetSensyu = _dao.Get_Sokuho_Sensyu(gameNo, teamno, senkoukoukou, kubun)
        End Using

    End Function

    ''' <summary>
    ''' Looked up by the name text exactly as stored on the game row; PrintReport reads only the
    ''' first returned row's 仮名.
    ''' </summary>
    Friend Function GetSinpanKirokuinKana(ByVal KanjiNM As String) As DataTable

        Using _dao As New Dao_report
            '役員のカナを取得
            GetSinpanKirokuinKana = _dao.Get_sinpan_kirokuin_Kana(KanjiNM)
        End Using

    End Function

    ''' <summary>
    ''' Called at most twice per game row, falling back from the 先攻 to the 後攻 team only when the
    ''' first result is an empty table.
    ''' </summary>
    Friend Function GetSenpyo(ByVal gameNo As Integer, _
                            ByVal teamNo As Integer) As DataTable

        Using _dao As New Dao_report
            '戦評を取得
            GetSenpyo = _dao.GetSenpyo(gameNo, teamNo)
        End Using

    End Function

    ''' <summary>
    ''' Keyed by game number plus the row's 年月日 as text. Its counts replace the GetSensyuSeiseki
    ''' figures whenever it returns a row.
    ''' </summary>
    Friend Function Get_Sokuho_Anda_shissaku(ByVal gameNo As Integer, _
                                              ByVal gameDate As String) As DataTable
        Using _dao As New Dao_SOKUHO
            Get_Sokuho_Anda_shissaku = _dao.FillByGameNo(gameNo, gameDate)
        End Using

    End Function

    ''' <summary>
    ''' Per-team figures whose first row supplies 安打 and 失策; PrintReport calls it once for each side
    ''' of every game row.
    ''' </summary>
    Friend Function GetSensyuSeiseki(ByVal gameNo As Integer, _
                                   ByVal teamNo As Integer) As DataTable

        Using _dao As New Dao_report
            '選手成績を取得
            GetSensyuSeiseki = _dao.GetSensyuseiseki(gameNo, teamNo)
        End Using

    End Function

    ''' <summary>
    ''' The disposing branch is empty, so Dispose only records that it ran; repeated calls do
    ''' nothing more.
    ''' </summary>
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
            If disposing Then
            End If
        End If
        Me.disposedValue = True
    End Sub
    ''' <summary>
    ''' Calls Dispose(True) and suppresses finalization for this instance.
    ''' </summary>
    Public Sub Dispose() Implements System.IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
    ''' <summary>
    ''' Becomes True on the first Dispose call and is checked on any later call.
    ''' </summary>
    Private disposedValue As Boolean = False        ' 重複する呼び出しを検出するには
#End Region

End Class
