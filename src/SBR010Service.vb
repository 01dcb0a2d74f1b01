Imports NC.Fx.Data.Dao
Imports SoftBallScore.Dao
Imports NC.Fx
Imports NC.Fx.Utilities.Message

''' <summary>
''' Builds the 記録４号 game sheet from the games listed in a caller's DataTable, plus a landscape 投打
''' variant with batting and pitching sub tables, and shows the result in a modal Crystal Reports
''' preview. PrintReport and PrintReport_KIROKU_TOUDA read the Kiroku4GouPrintType setting and hand
''' over to their Rev02 counterparts unless it is "KIROKU". All four print methods fetch the
''' selected game rows through GetSokuhou_Gamedt and stop with message E0042 when none match;
''' otherwise they enrich each row through thin DAO wrappers with hit and error totals, commentary,
''' 本部 contacts and venue, officials' kana, win/loss text and player lists. Only after that per-game
''' loop do they compose the labelled multi-line blocks, because those blocks read lists the loop
''' wrote, and then they merge the tables into a fresh dsListWork, bind it and open the preview. The
''' two private fields are shared by every print: one raises the E0042 message and the other
''' supplies the cumulative win/loss/draw counts.
''' </summary>
Public Class SBR010Service
    Implements IDisposable

#Region " PrivateMember "
    ''' <summary>
    ''' Shows the E0042 message when no selected game yields data, and on an empty 記録５号 result.
    ''' </summary>
    Private _MessageProvider As New MessageProvider
    ''' <summary>
    ''' Used only for Get_Sokuho_Anda_shissaku, the cumulative win/loss/draw counts per game. It
    ''' is created with the service and never disposed here.
    ''' </summary>
    Private _SBR008Service As New SBR008Service()
#End Region

#Region " method "
    ''' <summary>
    ''' Runs the Kiroku layout in a fixed order: normalise the two text arguments, choose a report
    ''' class and the ENGLISH flag, fetch and enrich the game rows, compose the label blocks, merge
    ''' into dsListWork and preview. The result is True only when this method itself opened the
    ''' preview; False comes from the no-data exit or from the Rev02 hand-off. gamedt is only read,
    ''' here through GetSokuhou_Gamedt, so the caller's selection table is unchanged after the call.
    ''' </summary>
    Friend Function PrintReport(ByVal gamedt As DataTable, ByRef printing As Boolean, ByVal iRENRAKU_PRINT As String, ByVal iPrintType As String, ByVal iGengo As String) As Boolean

        ' Starts as Nothing so the variable is definitely assigned. On the Rev02 path no report
        ' object is created in this method at all, and on this path each branch of the language
        ' test below replaces it before it is used or disposed.
        Dim crR010 As CrystalDecisions.CrystalReports.Engine.ReportClass = Nothing

        ' iRENRAKU_PRINT must not be Nothing, since Trim is called on it. Blank or
        ' whitespace-only input becomes "1", and that value is copied into every row's 連絡表示区分.
        If String.IsNullOrEmpty(iRENRAKU_PRINT.Trim()) Then
            iRENRAKU_PRINT = "1"
        End If

        ' iGengo must not be Nothing. Blank input becomes "日本語"; only the exact text "英語"
        ' selects English below.
        If String.IsNullOrEmpty(iGengo.Trim()) Then
            iGengo = "日本語"
        End If

        ' UCase makes the setting match "KIROKU" in any letter case. Only that value keeps the
        ' layout built below; any other value, including an empty one, takes
        ' PrintReport_Rev02.
        If UCase(NCCommonLib.AppSettings.Instance.Kiroku4GouPrintType.ToString) = "KIROKU" Then
        Else
            '新フォーマット
            PrintReport_Rev02(gamedt, printing, iRENRAKU_PRINT, iPrintType, iGengo)
            ' Exit Function leaves the Boolean result at its default False, so callers on this
            ' path learn the outcome from printing, which PrintReport_Rev02 sets.
            Exit Function
        End If

        Dim dsR001 As dsListWork
        Dim dtSokuhou As DataTable
        ' ENGLISH, not iGengo, decides everything downstream: the _ENGLISH DAO queries, the
        ' English round, team, time and date rewrites in GetSokuhou_Gamedt, the W/L/D record text,
        ' the English venue and the (P)/(HR) labels. It becomes True only when SBR910Report is
        ' chosen below.
        Dim ENGLISH As Boolean = False

        ' English data is produced only together with SBR910Report. With SBR0101, ENGLISH
        ' stays False, so the 英語 choice gets Japanese data on that layout. SBR0102 has no
        ' layout of its own and gets the full report, as in PrintReport_Rev02.
        If iGengo = "英語" Then
            ' iPrintType is compared as whole text, so a value with surrounding spaces does not
            ' match "SBR0101" and falls through to the full report in either language.
            If iPrintType = "SBR0101" Then
                crR010 = New SBR0101Report
            ElseIf iPrintType = "SBR0102" Then
                crR010 = New SBR910Report
                ENGLISH = True
            Else
                crR010 = New SBR910Report
                ENGLISH = True
            End If
        Else
            ' Any print type other than SBR0101 gets the full SBR010Report.
            If iPrintType = "SBR0101" Then
                crR010 = New SBR0101Report
            ElseIf iPrintType = "SBR0102" Then
                crR010 = New SBR010Report
            Else
                crR010 = New SBR010Report
            End If
        End If

        ' A new typed dataset is made for each call, so tables from an earlier print never carry
        ' over into this one. It is handed to the report by SetDataSource near the end and is not
        ' disposed by this method.
        dsR001 = New dsListWork
        dtSokuhou = Nothing
        Dim dtSenpyo As DataTable
        Dim dtPitcher As DataTable = Nothing
        Dim dtSensyuseiseki As DataTable
        ' Several tables here start as empty instances only to be replaced: the first lookup for
        ' each of them, either just below or inside the loop, assigns a new result before anything
        ' reads it, so these initial instances are never used.
        Dim dtKIROKUIN As DataTable = New DataTable
        dtSensyuseiseki = New DataTable
        Dim dtAndaShissaku As DataTable = New DataTable
        dtSenpyo = New DataTable
        Dim dtHonbu As DataTable = New DataTable
        Dim dtKaijyo As DataTable

        '速報情報を取得
        dtSokuhou = GetSokuhou_Gamedt(gamedt, ENGLISH)

        ' No selected game matched: the message is shown, printing is reset, and nothing is
        ' previewed.
        If dtSokuhou.Rows.Count = 0 Then
            ' The message is shown before the report object is released, and the method then ends
            ' without creating a preview form, so the user sees only the E0042 message for this
            ' request.
            _MessageProvider("E0042").Show()
            ' printing is ByRef, so this overwrites the caller's variable whatever value it held
            ' on entry; the caller can read False here as "no preview was opened".
            printing = False
            ' The report object was created before the data check, so it has to be released on
            ' this exit; the preview form does not exist yet on this path, so there is nothing
            ' else to dispose.
            crR010.Dispose()
            Return False
        End If
        ' GetTaikaimei and GetTaikaimeiData each read the same table; the name comes from its
        ' first row, or "" if empty.
        Dim Taikaimei As String = GetTaikaimei()

        '本部のテーブル情報を取得
        dtHonbu = GetTaikaimeiData()

        '特記事項列１行目を追加
        If Not dtSokuhou.Columns.Contains("特記事項１行目") Then
            ' Columns.Add with only a name creates a String column, and every existing row starts
            ' with DBNull in it. The Contains test keeps Add from throwing DuplicateNameException
            ' when the 記録４号 query already returns a column with that name.
            dtSokuhou.Columns.Add("特記事項１行目")
        End If
        '特記事項列２行目を追加
        If Not dtSokuhou.Columns.Contains("特記事項２行目") Then
            dtSokuhou.Columns.Add("特記事項２行目")
        End If
        '連絡先区分１を追加
        If Not dtSokuhou.Columns.Contains("連絡先区分１") Then
            dtSokuhou.Columns.Add("連絡先区分１")
        End If
        '連絡先１を追加
        If Not dtSokuhou.Columns.Contains("連絡先１") Then
            dtSokuhou.Columns.Add("連絡先１")
        End If
        '連絡先区分２を追加
        If Not dtSokuhou.Columns.Contains("連絡先区分２") Then
            dtSokuhou.Columns.Add("連絡先区分２")
        End If
        '連絡先２を追加
        If Not dtSokuhou.Columns.Contains("連絡先２") Then
            dtSokuhou.Columns.Add("連絡先２")
        End If
        '会場所在地を追加
        If Not dtSokuhou.Columns.Contains("会場所在地") Then
            dtSokuhou.Columns.Add("会場所在地")
        End If
        '連絡表示区分を追加
        If Not dtSokuhou.Columns.Contains("連絡表示区分") Then
            ' 連絡表示区分 is created as a String column, so the caller's flag such as "1" is stored as
            ' text in each row rather than as a number.
            dtSokuhou.Columns.Add("連絡表示区分")
        End If

        ' After the zero-row return above, dtSokuhou is non-empty here.
        If Not dtSokuhou Is Nothing Then
            ' Always true at this point, since the zero-row return above has already run; the loop
            ' below then visits each selected game once, in the order GetSokuhou_Gamedt returned
            ' the rows.
            If dtSokuhou.Rows.Count <> 0 Then
                For i As Integer = 0 To dtSokuhou.Rows.Count - 1
                    ''先攻選手成績情報を取得
                    dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                    ' The lookup just above converts 試合番号 and 先攻チーム番号 with Integer.Parse, so a
                    ' blank or non-numeric value in either column throws out of PrintReport;
                    ' nothing in this loop catches it, and the preview is never shown.
                    If Not dtSensyuseiseki Is Nothing Then
                        If dtSensyuseiseki.Rows.Count <> 0 Then
                            '取得した選手成績情報（集計済）を、速報情報に追加する
                            dtSokuhou.Rows(i).Item("先攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                            ' Both totals are parsed from text and only row 0 of the aggregated
                            ' result is used. A DBNull 安打 or 失策 turns into "" through ToString and
                            ' Integer.Parse("") throws, so the query has to return numbers for
                            ' both columns whenever it returns a row.
                            dtSokuhou.Rows(i).Item("先攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                        End If
                    End If
                    ''後攻選手成績情報を取得
                    dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("後攻チーム番号").ToString()))
                    If Not dtSensyuseiseki Is Nothing Then
                        If dtSensyuseiseki.Rows.Count <> 0 Then
                            ' The same pair of reads for the 後攻 team. If its lookup returns no
                            ' row, 後攻安打数 and 後攻失策数 keep whatever values the 記録４号 query supplied.
                            dtSokuhou.Rows(i).Item("後攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                            dtSokuhou.Rows(i).Item("後攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                        End If
                    End If
                    ' 戦評情報（先攻選手のチーム番号でユニーク）を取得
                    dtSenpyo = Me.GetSenpyo(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                    ' The commentary is keyed by game and 先攻 team number, so one 戦評 record per
                    ' game is read. When none exists, the title and body keep the query's values
                    ' and both note lines stay DBNull in their newly added columns.
                    If Not dtSenpyo Is Nothing Then
                        If dtSenpyo.Rows.Count <> 0 Then
                            ' Title and body are copied as text; a DBNull value in the 戦評 row
                            ' becomes "" through ToString and overwrites whatever the game row
                            ' held.
                            dtSokuhou.Rows(i).Item("戦評タイトル") = dtSenpyo.Rows(0).Item("戦評タイトル").ToString()
                            dtSokuhou.Rows(i).Item("戦評内容") = dtSenpyo.Rows(0).Item("戦評内容").ToString()

                            '特記事項内容が空文字（""）かを判定する
                            If dtSenpyo.Rows(0).Item("特記事項").ToString.Trim() <> "" Then
                                ' The empty Catch means that a failure while splitting the note
                                ' leaves any note line not yet written at DBNull, and the rest of
                                ' this game row is still processed normally.
                                Try
                                    Dim tmpText As String = dtSenpyo.Rows(0).Item("特記事項").ToString
                                    ' txtLen is String.Length, which counts UTF-16 characters, so
                                    ' a full-width character counts as one, the same as a
                                    ' half-width one, when the 50-character cut below is applied.
                                    Dim txtLen As Integer = dtSenpyo.Rows(0).Item("特記事項").ToString.Length
                                    ' A note containing vbNewLine is split on it, and only the
                                    ' first two pieces are kept; anything after a second line
                                    ' break is dropped. InStr <> 0 guarantees Split returns at
                                    ' least two pieces, so arrText(1) exists.
                                    If InStr(tmpText, vbNewLine) <> 0 Then
                                        ' Only the CRLF pair matches vbNewLine. A note that breaks
                                        ' its lines with a bare LF has no match, goes to the
                                        ' 50-character cut in the Else branch, and keeps that LF
                                        ' inside its text.
                                        Dim arrText() As String = Split(tmpText, vbNewLine)
                                        dtSokuhou.Rows(i).Item("特記事項１行目") = arrText(0)
                                        dtSokuhou.Rows(i).Item("特記事項２行目") = arrText(1)
                                    Else
                                        If txtLen > 50 Then
                                            dtSokuhou.Rows(i).Item("特記事項１行目") = tmpText.Substring(0, 50)
                                            dtSokuhou.Rows(i).Item("特記事項２行目") = tmpText.Substring(50, txtLen - 50)
                                        Else
                                            ' Substring(0, txtLen) copies the whole note. The
                                            ' stored text is not trimmed, so leading or trailing
                                            ' spaces around a non-blank note still print.
                                            dtSokuhou.Rows(i).Item("特記事項１行目") = tmpText.Substring(0, txtLen)
                                            dtSokuhou.Rows(i).Item("特記事項２行目") = ""
                                        End If
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If

                    ' Every game row gets the same tournament name, contacts, venue and
                    ' 連絡表示区分, all taken from row 0 of the 本部 table, not from the game itself.
                    dtSokuhou.Rows(i).Item("大会名") = Taikaimei
                    ' dtHonbu was read once before the loop, so every game uses the same snapshot
                    ' of the 本部 row; DBNull contact values are stored as "" through ToString.
                    dtSokuhou.Rows(i).Item("連絡先区分１") = dtHonbu.Rows(0).Item("連絡先区分１").ToString
                    dtSokuhou.Rows(i).Item("連絡先１") = dtHonbu.Rows(0).Item("連絡先１").ToString
                    dtSokuhou.Rows(i).Item("連絡先区分２") = dtHonbu.Rows(0).Item("連絡先区分２").ToString
                    dtSokuhou.Rows(i).Item("連絡先２") = dtHonbu.Rows(0).Item("連絡先２").ToString
                    dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地").ToString
                    ' The 記録４号 query's own 会場 value is replaced here by the 本部 venue, so the venue
                    ' printed for each game comes from the 本部 table, not from the game record.
                    dtSokuhou.Rows(i).Item("会場") = dtHonbu.Rows(0).Item("会場").ToString
                    ' The caller's display flag is copied per row because the report reads it
                    ' from the data rows.
                    dtSokuhou.Rows(i).Item("連絡表示区分") = iRENRAKU_PRINT

                    ' English overrides the tournament name, address and venue set just above,
                    ' so these lines must stay after them.
                    If ENGLISH Then
                        ' Both English columns are read as text; a DBNull English tournament name
                        ' or address prints empty rather than falling back to the Japanese values
                        ' written just above.
                        dtSokuhou.Rows(i).Item("大会名") = dtHonbu.Rows(0).Item("大会名英語表記").ToString
                        dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地英語表記").ToString
                        ' If the DAO or its lookup throws, the empty Catch leaves 会場 at the
                        ' Japanese 本部 venue set above, while a lookup that finds nothing blanks
                        ' it. The same venue name is looked up once per game, so n selected games
                        ' cost n identical queries.
                        Try
                            '会場情報をセット
                            Using dao As New Dao_KAIJYO
                                ' The venue is looked up by the 本部 venue name, not by a
                                ' per-game value. No match or a blank English name prints an
                                ' empty venue.
                                dtKaijyo = dao.FillByKaijyoNm(dtHonbu.Rows(0).Item("会場").ToString)

                                If dtKaijyo Is Nothing OrElse dtKaijyo.Rows.Count = 0 Then
                                    dtSokuhou.Rows(i).Item("会場") = ""
                                Else
                                    If Not String.IsNullOrEmpty(dtKaijyo.Rows(0).Item("会場名英語表記").ToString) Then
                                        dtSokuhou.Rows(i).Item("会場") = dtKaijyo.Rows(0).Item("会場名英語表記").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("会場") = ""
                                    End If
                                End If
                            End Using
                        Catch ex As Exception
                        End Try
                    End If

                    ' Reads the cumulative counts for this game and its date. 年月日 is passed as
                    ' the row holds it, which in English mode is already MM/dd/yyyy or the
                    ' untouched Japanese form.
                    dtAndaShissaku = _SBR008Service.Get_Sokuho_Anda_shissaku(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), dtSokuhou.Rows(i).Item("年月日").ToString())
                    If dtAndaShissaku.Rows.Count = 0 Then
                        ' Adds an all-DBNull row when the query returns nothing, so the
                        ' Rows(0) reads below do not throw. DBNull.ToString gives "", so every
                        ' count then falls to its "0" branch and the sheet prints "0勝 0敗 0分 ".
                        dtAndaShissaku.Rows.Add()
                    End If

                    '勝敗追加
                    dtSokuhou.Rows(i).Item("先攻勝敗") = ""
                    ' Both record texts and 試合形式 are cleared before the format test, so a game
                    ' outside the "１" format prints no record even if the query returned one, and
                    ' the concatenation below starts from "" rather than DBNull.
                    dtSokuhou.Rows(i).Item("後攻勝敗") = ""

                    dtSokuhou.Rows(i).Item("試合形式") = ""

                    ' Compares against the full-width digit "１". A half-width "1" in 試合形式 does
                    ' not match, and the win/loss block is then skipped.
                    If dtHonbu.Rows(0).Item("試合形式").ToString = "１" Then

                        ' The format value comes from row 0 of 本部, the same row for every game, so
                        ' either every selected game gets the record text or none does.
                        dtSokuhou.Rows(i).Item("試合形式") = "１"
                        ' In the "１" format the comment field is blanked and the win/loss text
                        ' is shown instead.
                        dtSokuhou.Rows(i).Item("コメント") = ""

                        ' Builds the record text by appending one count at a time, each
                        ' followed by a space. For example, 先勝数 "2", 先敗数 empty and 先分数 "1"
                        ' give "2勝 0敗 1分 " (or "2W 0L 1D " in English), always with a trailing
                        ' space. The integer columns 先勝数, 先敗数 and 先分数 are set only when a
                        ' value exists; an empty count leaves them as fetched.
                        If ENGLISH Then
                            ''先攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                                ' A non-empty count is parsed twice, once for the integer column
                                ' and once for the text. A stored "03" reads as 3 and prints "3W
                                ' ", while a non-numeric value throws and ends the whole print.
                                dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "W "
                            Else
                                ' Integer.Parse("0") simply yields 0, so a missing win count still
                                ' contributes "0W " and the three-part text keeps a fixed shape
                                ' for every game.
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                            End If
                            ' Losses are appended after wins in the same column. Each step
                            ' re-reads the column and adds to it, so the order of these three
                            ' blocks is the order in which the parts print.
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "L "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                            End If
                            ' Draws close the 先攻 text, giving three space-separated parts. For
                            ' example, a win count of "1", a loss count of "1" and an empty draw
                            ' count give "1W 1L 0D ".
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                                dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "D "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                            End If

                            ''後攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                                ' The 後攻 text is built in its own column from the 後 counts. The 先
                                ' and 後 columns never mix, so the two sides' records stay
                                ' independent.
                                dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "W "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "L "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                                dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "D "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                            End If

                        Else
                            ''先攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                                ' The Japanese branch repeats the sequence with 勝, 敗 and 分.
                                ' Integer.Parse accepts surrounding spaces, so " 4" prints "4勝 ",
                                ' but a count made only of spaces is not empty for IsNullOrEmpty
                                ' and makes Integer.Parse throw.
                                dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "勝 "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "敗 "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                                dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "分 "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                            End If

                            ''後攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                                ' 後攻 Japanese record. For example, 後勝数 "0", 後敗数 "2" and an empty
                                ' 後分数 give "0勝 2敗 0分 ".
                                dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "勝 "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "敗 "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                                dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "分 "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                            End If
                        End If
                    End If

                    ' Each official's kana is found by the kanji name on the game row. A blank
                    ' name or no match leaves the kana column as fetched.
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("球審").ToString)
                    ' Only the first kana row is used. If the lookup returns several rows for one
                    ' kanji name, the printed kana is whichever row the query returns first.
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("球審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    ' Each of the eight roles makes its own DAO call, so one game costs eight kana
                    ' queries even when the same person fills several roles.
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("一塁塁審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("一塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("二塁塁審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("二塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("三塁塁審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("三塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    ' The scorer and announcer go through the same GetSinpanKirokuinKana call as
                    ' the umpires, so their kana come from the same DAO method keyed by the kanji
                    ' name.
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("記録員").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("記録員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("放送員").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("放送員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    ' Blank names are still looked up; nothing here skips a role whose name is
                    ' empty before calling the DAO.
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審１").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("副審１カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審２").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("副審２カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If

                    ' The last two arguments select the row set. In this layout the 先攻 lookups
                    ' pass "0" as the third argument, and the results are filtered again by
                    ' game and team below.
                    dtPitcher = Me.Get_SensyuSeiseki_Pitcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "0", ENGLISH)
                    ' The DAO is asked for this game and team, yet each returned row is checked
                    ' again against 試合番号 and 先攻チーム番号 as strings. Rows for another game or team are
                    ' skipped, and the list is built from the rows that match.
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                '先攻チームの投手取得
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    ' 勝敗投手 is read as text; DBNull becomes "", which convertSyohai
                                    ' turns into no prefix, so the pitcher prints with no mark.
                                    Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                                    ' convertSyohai takes the code ByRef and replaces it with the
                                    ' prefix, so shouhai is a fresh local for each row and is
                                    ' converted before it is joined to the name.
                                    convertSyohai(shouhai, ENGLISH)
                                    ' Row index 0 starts the list and every later matching row
                                    ' is appended after a comma, giving, for example,
                                    ' "○A,B,●C".
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻投手") = dtSokuhou.Rows(i).Item("先攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' Catchers use the same list format as pitchers, without the win/loss
                    ' prefix.
                    dtPitcher = Me.Get_SensyuSeiseki_Catcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "1", ENGLISH)
                    ' Catchers are collected into 先攻捕手 as a plain comma list. The second pass
                    ' after the loop also folds this list into the pitcher cell as its second
                    ' line.
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻捕手") = dtSokuhou.Rows(i).Item("先攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' In this layout the fourth argument "4" fills 本塁打, "3" fills 三塁打 and "2"
                    ' fills 二塁打. PrintReport_Rev02 maps "2" and "4" the other way round, so
                    ' the two layouts cannot share these calls unchanged.
                    dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "4", ENGLISH)
                    ' The 本数 count from each row becomes a circled suffix on the name. For
                    ' example, player A with 本数 "2" and player B with 本数 "1" give "A②,B".
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    ' The circled count is appended directly to the name, for
                                    ' example "A②". Players are separated by commas.
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ' ConverHonsu rewrites honsu in place, so the name is joined
                                    ' with the converted suffix, not with the raw count from the
                                    ' row.
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻本塁打") = dtSokuhou.Rows(i).Item("先攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' The 三塁打 list for the 先攻 team is built like the 本塁打 list but into its own
                    ' column; the second pass reads it as the middle line of the 本塁打 block.
                    dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "3", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻三塁打") = dtSokuhou.Rows(i).Item("先攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' The 二塁打 list always becomes the third line of the composed block, whether or
                    ' not it is empty.
                    dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "2", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻二塁打") = dtSokuhou.Rows(i).Item("先攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' The 後攻 pitchers use the same format as the 先攻 ones and fill 後攻投手.
                    dtPitcher = Me.Get_SensyuSeiseki_Pitcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "0", "0", ENGLISH)
                    ' The 後攻 pitcher list carries the same ○/● or W:/L: prefixes from
                    ' convertSyohai; it is built into 後攻投手 and never touches the 先攻 column.
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                '後攻チームの投手取得
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                                    convertSyohai(shouhai, ENGLISH)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻投手") = dtSokuhou.Rows(i).Item("後攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    dtPitcher = Me.Get_SensyuSeiseki_Catcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "0", "1", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻捕手") = dtSokuhou.Rows(i).Item("後攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' 後攻 batter lookups pass "1" as the third argument, while the 後攻 pitcher
                    ' and catcher lookups above pass "0".
                    dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "4", ENGLISH)
                    ' The 後攻 本塁打 list is built in its own column, so 先攻 and 後攻 names never merge
                    ' even when both teams have entries.
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻本塁打") = dtSokuhou.Rows(i).Item("後攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "3", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻三塁打") = dtSokuhou.Rows(i).Item("後攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' This is the last of the ten list lookups per game. Together with the hit,
                    ' commentary, record and kana queries, the loop makes over twenty DAO calls
                    ' for each selected game.
                    dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "2", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻二塁打") = dtSokuhou.Rows(i).Item("後攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                Next
            End If
        End If

        ' This pass runs after the loop because it reads the catcher, triple and double lists
        ' the loop filled. It overwrites 先攻投手/後攻投手 and 先攻本塁打/後攻本塁打 with multi-line blocks. The
        ' separate 三塁打, 二塁打 and 捕手 columns keep their plain lists.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            If ENGLISH Then
                ' Gives a two-line block joined by CRLF, for example "(P)W:A,B" then "(C)C".
                ' The labels are printed even when a list is empty.
                dtSokuhou.Rows(i).Item("先攻投手") = "(P)" & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & "(C)" & dtSokuhou.Rows(i).Item("先攻捕手").ToString
                ' The 後攻 block mirrors the 先攻 one; because the labels are always written, the
                ' pitcher cell never prints empty even for a game with no pitchers.
                dtSokuhou.Rows(i).Item("後攻投手") = "(P)" & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & "(C)" & dtSokuhou.Rows(i).Item("後攻捕手").ToString

                ' Every branch yields the same three lines in the order HR, 3B, 2B. An empty
                ' list leaves its label alone on its line, for example "(HR)A②" / "(3B)" /
                ' "(2B)B". DBNull reads as "" through ToString, so it counts as empty.
                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    ' Another case: with the HR list empty and the 3B list "C", the third branch
                    ' yields "(HR)", "(3B)C" and "(2B)" followed by the 2B list, on three
                    ' CRLF-separated lines.
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                End If

                ' The 後攻 block is built from the 後攻 lists only; the 先攻 values rewritten above are
                ' not read here.
                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                End If
            Else
                dtSokuhou.Rows(i).Item("先攻投手") = "（投　手）" & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & "（捕　手）" & dtSokuhou.Rows(i).Item("先攻捕手").ToString
                dtSokuhou.Rows(i).Item("後攻投手") = "（投　手）" & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & "（捕　手）" & dtSokuhou.Rows(i).Item("後攻捕手").ToString

                ' Japanese 本塁打 block. For example, HR "A", 3B "B" and an empty 2B list give
                ' "（本塁打）A", "（三塁打）B" and a bare "（二塁打）".
                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                End If

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                End If
            End If
        Next

        ' Portrait orientation is set on the report object before the data is bound.
        crR010.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
        ' Merge copies rows into the typed dtSBR010 by matching column names. Columns that
        ' dtSBR010 does not define are not expected by the report.
        dsR001.dtSBR010.Merge(dtSokuhou)
        ' Binding happens after the Merge into dtSBR010. That Merge throws if a column present in
        ' both tables has a different DataType, so the columns added above as String have to be
        ' String in dtSBR010 as well.
        crR010.SetDataSource(dsR001)
        '帳票出力
        Dim prvR010 As New NCCommonLib.AbsReportPreview
        ' The preview form is created only after all the data is bound, so no window has been
        ' opened if anything earlier in the method throws.
        With prvR010
            ' The window title and the PDF name are both the fixed text 記録４号.
            .Text = "記録４号"
            ' The bound report object is handed to the preview form; this method disposes the same
            ' object itself after the dialog returns.
            ._cr = crR010
            ._pdfFileName = "記録４号"
            ' printing is set to True before ShowDialog, which blocks until the preview window
            ' closes.
            printing = True
            ' ShowDialog is modal, so the lines after it run only when the user closes the
            ' preview, and PrintReport then returns True whatever the user did in the window.
            .ShowDialog()
        End With

        ' The preview form and the report object are released after the dialog closes.
        prvR010.Dispose()
        crR010.Dispose()

        ' True means the preview was opened and closed, not that anything was printed or saved.
        Return True

    End Function

    ''' <summary>
    ''' The layout used when Kiroku4GouPrintType is not "KIROKU". It fills the same columns as
    ''' PrintReport, but with GetSensyu for players, different kubun values, and a window title
    ''' chosen by print type.
    ''' </summary>
    Friend Function PrintReport_Rev02(ByVal gameDt As DataTable, ByRef printing As Boolean, ByVal iRENRAKU_PRINT As String, ByVal iPrintType As String, ByVal iGengo As String) As Boolean

        ' Unlike PrintReport, this method does not normalise iRENRAKU_PRINT or iGengo itself.
        ' Called directly with a blank 連絡表示区分, it copies the blank into every row, and any iGengo
        ' other than "英語" means Japanese.
        Dim crR010 As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsR001 As dsListWork
        Dim dtSokuhou As DataTable ' = Nothing
        ' ENGLISH becomes True only with SBR910Report; SBR0101Report always runs with Japanese
        ' data and Japanese labels.
        Dim ENGLISH As Boolean = False

        ' Only SBR0101 and the full report exist here. An English request with SBR0101 gets
        ' Japanese data on the SBR0101 layout.
        If iGengo = "英語" Then
            If iPrintType = "SBR0101" Then
                crR010 = New SBR0101Report
            Else
                crR010 = New SBR910Report
                ENGLISH = True
            End If
        Else
            If iPrintType = "SBR0101" Then
                crR010 = New SBR0101Report
            Else
                crR010 = New SBR010Report
            End If
        End If

        ' A fresh dataset per call, as in PrintReport, so no table carries over from an earlier
        ' print.
        dsR001 = New dsListWork
        dtSokuhou = Nothing
        Dim dtSenpyo As DataTable
        Dim dtPitcher As DataTable = Nothing
        Dim dtSensyuseiseki As DataTable
        Dim dtKIROKUIN As DataTable = New DataTable
        dtSensyuseiseki = New DataTable
        dtSenpyo = New DataTable
        Dim dtAndaShissaku As DataTable
        Dim dtHonbu As DataTable = New DataTable
        dtAndaShissaku = New DataTable
        Dim dtKaijyo As DataTable

        '速報情報を取得
        dtSokuhou = GetSokuhou_Gamedt(gameDt, ENGLISH)

        ' Same early exit as PrintReport: no matching game leaves printing False and shows
        ' nothing.
        If dtSokuhou.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printing = False
            ' No preview form exists yet on this exit, so only the report object needs releasing.
            crR010.Dispose()
            Return False
        End If
        Dim Taikaimei As String = GetTaikaimei()

        '本部のテーブル情報を取得
        dtHonbu = GetTaikaimeiData()

        '特記事項列１行目を追加
        If Not dtSokuhou.Columns.Contains("特記事項１行目") Then
            ' The same column guards as in PrintReport: each missing column is created as String
            ' and holds DBNull until the loop writes it.
            dtSokuhou.Columns.Add("特記事項１行目")
        End If
        '特記事項列２行目を追加
        If Not dtSokuhou.Columns.Contains("特記事項２行目") Then
            dtSokuhou.Columns.Add("特記事項２行目")
        End If
        '連絡先区分１を追加
        If Not dtSokuhou.Columns.Contains("連絡先区分１") Then
            dtSokuhou.Columns.Add("連絡先区分１")
        End If
        '連絡先１を追加
        If Not dtSokuhou.Columns.Contains("連絡先１") Then
            dtSokuhou.Columns.Add("連絡先１")
        End If
        '連絡先区分２を追加
        If Not dtSokuhou.Columns.Contains("連絡先区分２") Then
            dtSokuhou.Columns.Add("連絡先区分２")
        End If
        '連絡先２を追加
        If Not dtSokuhou.Columns.Contains("連絡先２") Then
            dtSokuhou.Columns.Add("連絡先２")
        End If
        '会場所在地を追加
        If Not dtSokuhou.Columns.Contains("会場所在地") Then
            dtSokuhou.Columns.Add("会場所在地")
        End If
        '連絡表示区分を追加
        If Not dtSokuhou.Columns.Contains("連絡表示区分") Then
            dtSokuhou.Columns.Add("連絡表示区分")
        End If

        ' These checks cannot fail after the early return; they only wrap the per-game loop.
        If Not dtSokuhou Is Nothing Then
            If dtSokuhou.Rows.Count <> 0 Then
                ' Each selected game becomes one sheet row. Lookups run per game, so the cost
                ' grows with the number of games times the lookups per game.
                For i As Integer = 0 To dtSokuhou.Rows.Count - 1
                    ''先攻選手成績情報を取得
                    dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                    ' Hit and error totals come from an aggregated per-team query. An empty result
                    ' leaves the query's own 安打数 and 失策数 columns unchanged for that side.
                    If Not dtSensyuseiseki Is Nothing Then
                        If dtSensyuseiseki.Rows.Count <> 0 Then
                            '取得した選手成績情報（集計済）を、速報情報に追加する
                            dtSokuhou.Rows(i).Item("先攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                            dtSokuhou.Rows(i).Item("先攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                        End If
                    End If
                    ''後攻選手成績情報を取得
                    dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("後攻チーム番号").ToString()))
                    If Not dtSensyuseiseki Is Nothing Then
                        If dtSensyuseiseki.Rows.Count <> 0 Then
                            '取得した選手成績情報（集計済）を、速報情報に追加する
                            dtSokuhou.Rows(i).Item("後攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                            dtSokuhou.Rows(i).Item("後攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                        End If
                    End If
                    ' 戦評情報（先攻選手のチーム番号でユニーク）を取得
                    dtSenpyo = Me.GetSenpyo(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                    If Not dtSenpyo Is Nothing Then
                        If dtSenpyo.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("戦評タイトル") = dtSenpyo.Rows(0).Item("戦評タイトル").ToString()
                            dtSokuhou.Rows(i).Item("戦評内容") = dtSenpyo.Rows(0).Item("戦評内容").ToString()

                            '特記事項内容が空文字（""）かを判定する
                            If dtSenpyo.Rows(0).Item("特記事項").ToString.Trim() <> "" Then
                                ' The same note split as in PrintReport, inside an empty Catch, so
                                ' a failure only loses the note lines that were not yet written.
                                Try
                                    Dim tmpText As String = dtSenpyo.Rows(0).Item("特記事項").ToString
                                    Dim txtLen As Integer = dtSenpyo.Rows(0).Item("特記事項").ToString.Length
                                    ' vbNewLine is the two-character CRLF; a CR alone or an LF
                                    ' alone does not count as a break here.
                                    If InStr(tmpText, vbNewLine) <> 0 Then
                                        Dim arrText() As String = Split(tmpText, vbNewLine)
                                        dtSokuhou.Rows(i).Item("特記事項１行目") = arrText(0)
                                        ' At least two pieces exist because InStr found a line
                                        ' break; a third line and beyond is discarded.
                                        dtSokuhou.Rows(i).Item("特記事項２行目") = arrText(1)
                                    Else
                                        ' The cut is at 50 characters with no line break. For
                                        ' example, 70 characters give 50 plus 20, and the
                                        ' second part is not limited.
                                        If txtLen > 50 Then
                                            dtSokuhou.Rows(i).Item("特記事項１行目") = tmpText.Substring(0, 50)
                                            dtSokuhou.Rows(i).Item("特記事項２行目") = tmpText.Substring(50, txtLen - 50)
                                        Else
                                            dtSokuhou.Rows(i).Item("特記事項１行目") = tmpText.Substring(0, txtLen)
                                            dtSokuhou.Rows(i).Item("特記事項２行目") = ""
                                        End If
                                    End If
                                Catch ex As Exception

                                End Try
                            End If
                        End If
                    End If

                    ' All rows share row 0 of the 本部 table for the name, contacts and venue.
                    dtSokuhou.Rows(i).Item("大会名") = Taikaimei
                    ' Every row reads the same 本部 row; DBNull contact values are stored as ""
                    ' through ToString.
                    dtSokuhou.Rows(i).Item("連絡先区分１") = dtHonbu.Rows(0).Item("連絡先区分１").ToString
                    dtSokuhou.Rows(i).Item("連絡先１") = dtHonbu.Rows(0).Item("連絡先１").ToString
                    dtSokuhou.Rows(i).Item("連絡先区分２") = dtHonbu.Rows(0).Item("連絡先区分２").ToString
                    dtSokuhou.Rows(i).Item("連絡先２") = dtHonbu.Rows(0).Item("連絡先２").ToString
                    dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地").ToString
                    dtSokuhou.Rows(i).Item("会場") = dtHonbu.Rows(0).Item("会場").ToString
                    ' Copied exactly as received, including the "1" default when the value came
                    ' through PrintReport.
                    dtSokuhou.Rows(i).Item("連絡表示区分") = iRENRAKU_PRINT

                    ' The English name replaces 大会名 after Taikaimei was written, so the Japanese
                    ' tournament name is not printed in English mode, even when the English column
                    ' is empty.
                    If ENGLISH Then
                        dtSokuhou.Rows(i).Item("大会名") = dtHonbu.Rows(0).Item("大会名英語表記").ToString
                        dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地英語表記").ToString
                        ' One Dao_KAIJYO is opened for each game, always with the same 本部 venue
                        ' name.
                        Try
                            '会場情報をセット
                            Using dao As New Dao_KAIJYO
                                ' English venue lookup by the Japanese 本部 venue name. A
                                ' failure leaves the Japanese name, and no match leaves it
                                ' blank.
                                dtKaijyo = dao.FillByKaijyoNm(dtHonbu.Rows(0).Item("会場").ToString)

                                If dtKaijyo Is Nothing OrElse dtKaijyo.Rows.Count = 0 Then
                                    dtSokuhou.Rows(i).Item("会場") = ""
                                Else
                                    If Not String.IsNullOrEmpty(dtKaijyo.Rows(0).Item("会場名英語表記").ToString) Then
                                        dtSokuhou.Rows(i).Item("会場") = dtKaijyo.Rows(0).Item("会場名英語表記").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("会場") = ""
                                    End If
                                End If
                            End Using
                        Catch ex As Exception
                        End Try
                    End If

                    ' In this method the kana lookups run before the win/loss block, the reverse
                    ' of PrintReport; the two steps write different columns, so the order does not
                    ' change the output.
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("球審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("球審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("一塁塁審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("一塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("二塁塁審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("二塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("三塁塁審").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("三塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("記録員").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("記録員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("放送員").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("放送員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審１").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("副審１カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If
                    dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審２").ToString)
                    If Not dtKIROKUIN Is Nothing Then
                        If dtKIROKUIN.Rows.Count <> 0 Then
                            dtSokuhou.Rows(i).Item("副審２カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                        End If
                    End If

                    '勝敗追加
                    dtSokuhou.Rows(i).Item("先攻勝敗") = ""
                    ' Cleared before the format check, as in PrintReport, so the record text for
                    ' each row is built from "".
                    dtSokuhou.Rows(i).Item("後攻勝敗") = ""

                    dtSokuhou.Rows(i).Item("試合形式") = ""

                    ' An empty result gets one DBNull row so the Rows(0) reads below work and
                    ' every count shows 0.
                    dtAndaShissaku = _SBR008Service.Get_Sokuho_Anda_shissaku(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), dtSokuhou.Rows(i).Item("年月日").ToString())
                    If dtAndaShissaku.Rows.Count = 0 Then
                        dtAndaShissaku.Rows.Add()
                    End If

                    ' Full-width "１" only; any other 試合形式 value leaves the record text empty.
                    If dtHonbu.Rows(0).Item("試合形式").ToString = "１" Then

                        ' Each game row gets 試合形式 "１" only in this branch; otherwise it stays ""
                        ' from the reset above.
                        dtSokuhou.Rows(i).Item("試合形式") = "１"
                        dtSokuhou.Rows(i).Item("コメント") = ""

                        ' The English and Japanese branches differ only in the W/L/D versus 勝/敗/分
                        ' suffixes, so a change to one has to be mirrored in the other for both
                        ' languages to match.
                        If ENGLISH Then
                            ''先攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                                ' Integer.Parse accepts only ASCII digits, so a full-width count
                                ' such as "２" is not accepted and throws, even though 試合形式 itself
                                ' is compared as full-width "１".
                                dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "W "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "L "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                                dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "D "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                            End If

                            ''後攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                                ' The 後攻 English record is built separately; a 後勝数 of "3" with
                                ' both other counts empty gives "3W 0L 0D ".
                                dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "W "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                            End If

                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "L "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                            End If

                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                                dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "D "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                            End If

                        Else
                            ''先攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                                ' Japanese 先攻 record; for example, one win with the other counts
                                ' empty gives "1勝 0敗 0分 ".
                                dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "勝 "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "敗 "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                                dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "分 "
                            Else
                                dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                            End If

                            ''後攻
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                                ' The 後攻 Japanese record follows the same order, written into
                                ' 後攻勝敗.
                                dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "勝 "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                                dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "敗 "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                            End If
                            If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                                dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "分 "
                            Else
                                dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                            End If
                        End If
                    End If

                    ' In this layout the fourth argument maps 0 to 投手, 1 to 捕手, 2 to 本塁打, 3 to
                    ' 三塁打 and 4 to 二塁打. The 後攻 lookups pass "1" as the third argument for all
                    ' five.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "0", ENGLISH)
                    ' The match compares text, so a 試合番号 or チーム番号 formatted differently in the two
                    ' results, such as "12" against "012", drops that player from the list.
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                '先攻チームの投手取得
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                                    ' convertSyohai turns the code into ○/● or W:/L: before the
                                    ' name is appended after it.
                                    convertSyohai(shouhai, ENGLISH)
                                    ' Row index 0 starts the list and later matching rows are
                                    ' appended after a comma.
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻投手") = dtSokuhou.Rows(i).Item("先攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' kubun "1" gives the catcher list in this layout, joined with commas into
                    ' 先攻捕手.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "1", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻捕手") = dtSokuhou.Rows(i).Item("先攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' Each GetSensyu call opens and disposes its own Dao_report, so the five 先攻
                    ' lists cost five separate DAO instances per game.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "2", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    ' 本数 goes through ConverHonsu, so "1" adds nothing and "2"
                                    ' to "20" add ② to ⑳.
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻本塁打") = dtSokuhou.Rows(i).Item("先攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' The 三塁打 list (kubun "3") supplies the middle line of the composed 本塁打 block.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "3", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻三塁打") = dtSokuhou.Rows(i).Item("先攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' The 二塁打 list (kubun "4") is appended to the block's third line even when
                    ' empty.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "4", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("先攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("先攻二塁打") = dtSokuhou.Rows(i).Item("先攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' 後攻 lookups pass "1" as the third argument for all five categories in
                    ' this layout.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "0", ENGLISH)
                    ' 後攻 pitchers with side "1"; each 後攻 list here starts in its own 後攻 column,
                    ' separate from the 先攻 lists above.
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                '後攻チームの投手取得
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                                    convertSyohai(shouhai, ENGLISH)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻投手") = dtSokuhou.Rows(i).Item("後攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' 後攻 catchers, side "1" and kubun "1", joined into 後攻捕手.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "1", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻捕手") = dtSokuhou.Rows(i).Item("後攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                                    End If
                                End If
                            Next
                        End If
                    End If

                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "2", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻本塁打") = dtSokuhou.Rows(i).Item("後攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "3", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻三塁打") = dtSokuhou.Rows(i).Item("後攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                    ' This is the last list lookup. After it, the row holds ten raw lists, five
                    ' per side, for the second pass to compose.
                    dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "4", ENGLISH)
                    If Not dtPitcher Is Nothing Then
                        If dtPitcher.Rows.Count() <> 0 Then
                            For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                                If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                                    Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                                    ConverHonsu(honsu)
                                    If ii = 0 Then
                                        dtSokuhou.Rows(i).Item("後攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    Else
                                        dtSokuhou.Rows(i).Item("後攻二塁打") = dtSokuhou.Rows(i).Item("後攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                                    End If
                                End If
                            Next
                        End If
                    End If

                Next

            End If

        End If

        ' Composes the multi-line blocks after all lists are filled, since each block reads
        ' the 捕手, 三塁打 and 二塁打 columns written in the loop.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            ' The language branch is chosen from ENGLISH for each row, and ENGLISH is fixed for
            ' the whole print, so every row of one print gets labels in the same language.
            If ENGLISH Then
                ' English output always clears コメント here, whatever the 試合形式 value. The
                ' Japanese path clears it only in the "１" format.
                dtSokuhou.Rows(i).Item("コメント") = ""

                ' Produces "(P)..." and "(C)..." lines joined by CRLF, and the labels stay
                ' even when the lists are empty.
                dtSokuhou.Rows(i).Item("先攻投手") = "(P)" & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & "(C)" & dtSokuhou.Rows(i).Item("先攻捕手").ToString
                ' Both blocks use CR and LF built from Chr(13) and Chr(10), the same pair as
                ' vbNewLine.
                dtSokuhou.Rows(i).Item("後攻投手") = "(P)" & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & "(C)" & dtSokuhou.Rows(i).Item("後攻捕手").ToString

                ' The four branches give the same three-line HR/3B/2B layout. An empty list
                ' leaves only its label on that line.
                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    ' With all three lists empty, the Else branch gives "(HR)", "(3B)" and "(2B)"
                    ' as three label-only lines.
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                End If

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                End If
            Else
                dtSokuhou.Rows(i).Item("先攻投手") = "（投　手）" & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & "（捕　手）" & dtSokuhou.Rows(i).Item("先攻捕手").ToString
                dtSokuhou.Rows(i).Item("後攻投手") = "（投　手）" & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & "（捕　手）" & dtSokuhou.Rows(i).Item("後攻捕手").ToString

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                End If

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                End If
            End If
        Next

        ' Portrait for both layouts chosen above.
        crR010.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Portrait
        ' The fresh dtSBR010 receives the selected game rows in query order; this layout does not
        ' sort them before the merge.
        dsR001.dtSBR010.Merge(dtSokuhou)
        crR010.SetDataSource(dsR001)
        '印刷内容の設定
        '帳票出力
        Dim prvR010 As New NCCommonLib.AbsReportPreview
        ' SBR0101 changes only the window title and PDF name to the inning-score variant. The
        ' data passed to the report is the same.
        If iPrintType = "SBR0101" Then
            With prvR010
                .Text = "記録４号（イニング得点のみ）"
                ._cr = crR010
                ._pdfFileName = "記録４号（イニング得点のみ）"
                ' printing becomes True before ShowDialog and is not reset afterwards, so the
                ' caller sees True once the preview closes.
                printing = True
                .ShowDialog()
            End With
        Else
            With prvR010
                .Text = "記録４号"
                ._cr = crR010
                ._pdfFileName = "記録４号"
                printing = True
                .ShowDialog()
            End With
        End If

        ' The preview form and the report object are disposed after the modal preview returns.
        prvR010.Dispose()
        crR010.Dispose()

        ' PrintReport discards this value and returns its own default False, so True reaches a
        ' caller only when PrintReport_Rev02 is called directly.
        Return True

    End Function

    ''' <summary>
    ''' Rewrites the 勝敗投手 code in place into the prefix placed before the pitcher's name: "1"
    ''' becomes ○ (W: in English), "2" becomes ● (L: in English), and every other value,
    ''' including "", becomes empty. For example, "1" with 選手名称 "A" gives "○A".
    ''' </summary>
    Private Sub convertSyohai(ByRef syohai As String, ByVal ENGLISH As Boolean)
        ' Only the exact texts "1" and "2" get a prefix; a padded " 1" or "01" gets none, and the
        ' pitcher prints with no mark.
        If ENGLISH Then
            If syohai = "1" Then
                syohai = "W:"
            ElseIf syohai = "2" Then
                syohai = "L:"
            Else
                syohai = ""
            End If
        Else
            If syohai = "1" Then
                syohai = "○"
            ElseIf syohai = "2" Then
                syohai = "●"
            Else
                syohai = ""
            End If
        End If
    End Sub

    ''' <summary>
    ''' Rewrites a hit count in place into a circled-number suffix appended to the player name.
    ''' "1" becomes "" so a single hit shows the bare name, and "2" through "20" become ②
    ''' through ⑳. For example, name "A" with 本数 "3" gives "A③". Any value outside "1" to "20",
    ''' such as "21", "" or " 3", falls through unchanged and is appended as typed.
    ''' </summary>
    Private Sub ConverHonsu(ByRef honsu As String)

        ' Case values are whole strings, so a count stored as "02" is not matched and is appended
        ' unchanged, giving "A02".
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

    '大会名取得
    Private Function GetTaikaimei() As String

        ' GetTaikaimeiData runs the 本部 query again, so each print reads that table twice, once
        ' here and once through the direct call that follows GetTaikaimei.
        Dim dt As DataTable
        dt = GetTaikaimeiData()
        ' An empty 本部 table yields "" here. The callers still read Rows(0) of the same table
        ' directly, which needs a row.
        If dt.Rows.Count = 0 Then
            Return String.Empty
        Else
            ' Only row 0 is read; a DBNull 大会名 becomes "" through ToString.
            Return dt.Rows(0).Item("大会名").ToString
        End If

    End Function

    ''' <summary>
    ''' 本部のテーブル情報を取得
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function GetTaikaimeiData() As DataTable
        ' Returns the table produced inside Using, before the DAO is disposed. A new DAO is
        ' opened on every call.
        Using dao As New Dao_TAIKAIMEI()
            ' FillAll returns every 本部 row, and the callers in this class read only row 0 from the
            ' result.
            Return dao.FillAll()
        End Using
    End Function

    '取得処理
    Friend Function GetSokuhou(ByVal gameNoFrom As Integer, ByVal gameNoTo As Integer) As DataTable

        ' Range variant that fetches by game number between the two bounds.
        Using dao As New Dao_report
            ' Both bounds are passed through unchanged to the DAO query.
            Return dao.Get_Kiroku4GouData(gameNoFrom, gameNoTo)
        End Using

    End Function

    '取得処理
    Friend Function GetSokuhou_Gamedt(ByVal gamedt As DataTable, Optional ByVal ENGLISH As Boolean = False) As DataTable

        ' The result starts as the DAO's full table and is replaced near the end by the filtered
        ' copy that is returned.
        Dim dtResult As DataTable
        Dim dtNAIYOU As DataTable = Nothing
        Dim dtTEAM As DataTable = Nothing

        ' This Dao_report is disposed before the loop; the English lookups inside the loop open
        ' their own DAOs for each row.
        Using dao As New Dao_report
            ' Loads every 記録４号 row and narrows it to the selected games afterwards, so the
            ' cost grows with the whole table, not the selection.
            dtResult = dao.Get_Kiroku4GouData_ALL
        End Using

        ' Marker column used only to filter below: "1" marks a game present in gamedt, "0"
        ' marks any other game. It is removed again before returning, so callers never see it.
        dtResult.Columns.Add("印刷対象")

        Dim dvTarget As DataView

        ' An empty result skips the marking loop; the filter then gives an empty table, and the
        ' callers show E0042 for it.
        If Not dtResult Is Nothing Then
            If dtResult.Rows.Count <> 0 Then
                ' The English rewrites run for every stored row, including games that are not
                ' selected and are dropped by the filter, so the English lookups cost one round
                ' per stored game, not per selected one.
                For i As Integer = 0 To dtResult.Rows.Count - 1
                    '印刷対象の情報と同一試合番号かを判定する

                    dtResult.Rows(i).Item("印刷対象") = "0"
                    ' The inner scan runs over the whole selection for each stored row, so the
                    ' cost is the stored rows times the selected games.
                    For ii As Integer = 0 To gamedt.Rows.Count - 1
                        ' Games are matched by the string form of 試合番号. "5" and "05" do not
                        ' match, and a gamedt row whose 試合番号 is DBNull matches nothing. Exit
                        ' For stops at the first hit, so duplicate game numbers in gamedt
                        ' still mark the row only once.
                        If dtResult.Rows(i).Item("試合番号").ToString = gamedt.Rows(ii).Item("試合番号").ToString Then
                            dtResult.Rows(i).Item("印刷対象") = "1"
                            Exit For
                        End If
                    Next

                    ' English mode rewrites the display columns in place: round name, date,
                    ' team names, times and day label. Lookups that find nothing leave an
                    ' empty string, not the Japanese text.
                    If ENGLISH Then
                        '回戦情報の取得と、セット
                        Using dao As New Dao_nkaisen
                            ' The Japanese round label is the lookup key, and the row's own
                            ' column is then overwritten with the English label. A missing
                            ' entry or a blank 英語表記 leaves the column empty.
                            dtNAIYOU = dao.Fill回戦(dtResult.Rows(i).Item("第ｎ試合").ToString)
                            ' A Dao_nkaisen is opened per row; the row's 第ｎ試合 value has to equal
                            ' the Japanese label the DAO looks up for the match to succeed.
                            If dtNAIYOU Is Nothing OrElse dtNAIYOU.Rows.Count = 0 Then
                                dtResult.Rows(i).Item("第ｎ試合") = ""
                            Else
                                ' A found round with a blank English label is printed empty,
                                ' not in Japanese.
                                If Not String.IsNullOrEmpty(dtNAIYOU.Rows(0).Item("英語表記").ToString) Then
                                    dtResult.Rows(i).Item("第ｎ試合") = dtNAIYOU.Rows(0).Item("英語表記").ToString
                                Else
                                    dtResult.Rows(i).Item("第ｎ試合") = ""
                                End If
                            End If
                        End Using

                        ' Any parse failure is swallowed, and the date stays in its Japanese
                        ' form.
                        Try
                            ' A blank or DBNull 年月日 is left as it is and never parsed.
                            If Not String.IsNullOrEmpty(dtResult.Rows(i).Item("年月日").ToString) Then
                                ' Strips the 年, 月 and 日 markers and parses the rest as exactly
                                ' eight digits (yyyyMMdd), so only zero-padded values convert.
                                ' A value such as "yyyy年M月d日" with one-digit month or day
                                ' leaves fewer than eight digits, ParseExact throws, and the
                                ' empty Catch keeps the Japanese form. A padded value comes
                                ' out as MM/dd/yyyy under the invariant culture.
                                Dim n As DateTime = DateTime.ParseExact(dtResult.Rows(i).Item("年月日").ToString.Replace("年", "").Replace("月", "").Replace("日", ""), "yyyyMMdd", System.Globalization.CultureInfo.InvariantCulture)
                                ' The "/" in the format string is the date-separator placeholder,
                                ' and this ToString uses the current culture; the invariant
                                ' culture applies only to the parse above.
                                dtResult.Rows(i).Item("年月日") = n.ToString("MM/dd/yyyy")
                            End If
                        Catch ex As Exception

                        End Try

                        ' Team names are looked up by their Japanese name. Any DAO failure is
                        ' swallowed, so whichever of the two names was already replaced stays
                        ' replaced and the other keeps its Japanese text.
                        Try
                            ''先攻チーム名
                            Using dao As New Dao_TEAM
                                ' One DAO instance serves both team lookups of this row.
                                dtTEAM = dao.FillByTeamNM(dtResult.Rows(i).Item("先攻チーム名").ToString)
                                ' A 先攻 team with no match is blanked rather than kept in Japanese.
                                If dtTEAM Is Nothing OrElse dtTEAM.Rows.Count = 0 Then
                                    dtResult.Rows(i).Item("先攻チーム名") = ""
                                Else
                                    If Not String.IsNullOrEmpty(dtTEAM.Rows(0).Item("チーム名英語表記").ToString) Then
                                        dtResult.Rows(i).Item("先攻チーム名") = dtTEAM.Rows(0).Item("チーム名英語表記").ToString
                                    Else
                                        dtResult.Rows(i).Item("先攻チーム名") = ""
                                    End If
                                End If

                                ''後攻チーム名
                                dtTEAM = dao.FillByTeamNM(dtResult.Rows(i).Item("後攻チーム名").ToString)
                                If dtTEAM Is Nothing OrElse dtTEAM.Rows.Count = 0 Then
                                    dtResult.Rows(i).Item("後攻チーム名") = ""
                                Else
                                    If Not String.IsNullOrEmpty(dtTEAM.Rows(0).Item("チーム名英語表記").ToString) Then
                                        dtResult.Rows(i).Item("後攻チーム名") = dtTEAM.Rows(0).Item("チーム名英語表記").ToString
                                    Else
                                        dtResult.Rows(i).Item("後攻チーム名") = ""
                                    End If
                                End If

                            End Using
                        Catch ex As Exception

                        End Try

                        ' One Try covers all five columns, so an exception part way leaves the
                        ' earlier columns converted and the later ones untouched.
                        Try
                            ' Start and end times swap 時 and 分 for full-width ｈ and ｍ; for example
                            ' "9時30分" becomes "9ｈ30ｍ".
                            dtResult.Rows(i).Item("開始時間") = dtResult.Rows(i).Item("開始時間").ToString.Replace("時", "ｈ").Replace("分", "ｍ")
                            dtResult.Rows(i).Item("終了時間") = dtResult.Rows(i).Item("終了時間").ToString.Replace("時", "ｈ").Replace("分", "ｍ")
                            ' 中断時間 and 試合時間 replace the two-character "時間" rather than "時", so
                            ' "1時間20分" becomes "1ｈ20ｍ". Replacing "時" alone would leave a
                            ' stray "間". 開始時間 and 終了時間 only carry "時", so they use the
                            ' single-character form. The replacements use full-width ｈ and ｍ.
                            dtResult.Rows(i).Item("中断時間") = dtResult.Rows(i).Item("中断時間").ToString.Replace("時間", "ｈ").Replace("分", "ｍ")
                            dtResult.Rows(i).Item("試合時間") = dtResult.Rows(i).Item("試合時間").ToString.Replace("時間", "ｈ").Replace("分", "ｍ")
                            ' Turns "第2日目" into "Day2" by replacing 第 with Day and deleting 日
                            ' and 目. Any other 日 or 目 in the text is deleted as well.
                            dtResult.Rows(i).Item("第ｎ節大会") = dtResult.Rows(i).Item("第ｎ節大会").ToString.Replace("第", "Day").Replace("日", "").Replace("目", "")
                        Catch ex As Exception

                        End Try
                    End If

                Next
            End If
        End If

        '印刷対象の情報と同一試合番号行のみの抽出
        dvTarget = dtResult.DefaultView
        ' Keeps only rows whose marker is "1", that is, games present in gamedt. The filter
        ' string quotes '1' because the marker column was added untyped and holds strings.
        dvTarget.RowFilter = " 印刷対象 = '1' "

        ' ToTable copies the filtered rows into a new table, so later edits by the callers
        ' never touch the table the DAO returned. Row order follows the DAO result, not the
        ' order of gamedt.
        dtResult = dvTarget.ToTable

        '印刷対象用の列を削除（削除しないと、他の帳票で何やらエラーが生じます）
        dtResult.Columns.Remove("印刷対象")

        ' The returned table has the DAO's columns, the English rewrites when requested, and only
        ' the selected games; the callers then add their own columns to it.
        Return dtResult

    End Function

    ''' <summary>
    ''' The wrappers below open a DAO per call and pick the _ENGLISH query when ENGLISH is True.
    ''' Arguments are passed through unchanged as strings.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Batter(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String, _
     Optional ByVal ENGLISH As Boolean = False) As DataTable

        ' The callers read 試合番号, チーム番号, 選手名称 and 本数 from each returned row and filter the rows
        ' again by game and team.
        Using dao As New Dao_report
            If ENGLISH = False Then
                Return dao.Get_SensyuSeiseki_Batter(gameNo, teamno, senkoukoukou, kubun)
            Else
                Return dao.Get_SensyuSeiseki_Batter_ENGLISH(gameNo, teamno, senkoukoukou, kubun)
            End If
        End Using

    End Function

    ''' <summary>
    ''' Pitcher list for one team; the callers read 試合番号, チーム番号, 勝敗投手 and 選手名称 from each row.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Pitcher(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String, _
     Optional ByVal ENGLISH As Boolean = False) As DataTable

        Using dao As New Dao_report
            If ENGLISH = False Then
                Return dao.Get_SensyuSeiseki_Pitcher(gameNo, teamno, senkoukoukou, kubun)
            Else
                Return dao.Get_SensyuSeiseki_Pitcher_ENGLISH(gameNo, teamno, senkoukoukou, kubun)
            End If
        End Using

    End Function

    ''' <summary>
    ''' Catcher list for one team; the callers read 試合番号, チーム番号 and 選手名称.
    ''' </summary>
    Friend Function Get_SensyuSeiseki_Catcher(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String, _
     Optional ByVal ENGLISH As Boolean = False) As DataTable

        Using dao As New Dao_report
            If ENGLISH = False Then
                Return dao.Get_SensyuSeiseki_Catcher(gameNo, teamno, senkoukoukou, kubun)
            Else
                Return dao.Get_SensyuSeiseki_Catcher_ENGLISH(gameNo, teamno, senkoukoukou, kubun)
            End If
        End Using

    End Function

    ''' <summary>
    ''' Used by the Rev02 layouts. The kubun values and the columns they fill are listed where
    ''' the calls are made.
    ''' </summary>
    Friend Function GetSensyu(ByVal gameNo As String, ByVal teamno As String, ByVal senkoukoukou As String, ByVal kubun As String, _
   Optional ByVal ENGLISH As Boolean = False) As DataTable

        ' Used for all five categories in the Rev02 layouts; the callers read 勝敗投手 only for kubun
        ' "0" and 本数 only for kubun "2" to "4".
        Using dao As New Dao_report
            If ENGLISH = False Then
                Return dao.Get_Sokuho_Sensyu(gameNo, teamno, senkoukoukou, kubun)
            Else
                Return dao.Get_Sokuho_Sensyu_ENG(gameNo, teamno, senkoukoukou, kubun)
            End If
        End Using

    End Function
    ''' <summary>
    ''' Looks up the kana reading for an official's kanji name. The callers use only the first
    ''' row's 仮名.
    ''' </summary>
    Friend Function GetSinpanKirokuinKana(ByVal KanjiNM As String) As DataTable

        ' The kanji name is passed exactly as read from the game row, with no trimming.
        Using dao As New Dao_report
            Return dao.Get_sinpan_kirokuin_Kana(KanjiNM)
        End Using

    End Function

    '戦評情報（先攻チームNoで取得）を取得する処理
    Friend Function GetSenpyo(ByVal gameNo As Integer, ByVal teamNo As Integer) As DataTable

        ' Keyed by game number and 先攻 team number as integers; the callers read 戦評タイトル, 戦評内容 and,
        ' in most layouts, 特記事項 from row 0.
        Using dao As New Dao_report
            Return dao.GetSenpyo(gameNo, teamNo)
        End Using

    End Function

    '選手成績情報（チーム情報で集計済）を取得する処理
    Friend Function GetSensyuSeiseki(ByVal gameNo As Integer, ByVal teamNo As Integer) As DataTable
        ' The callers parse 安打 and 失策 from row 0 of this per-team result as integers.
        Using dao As New Dao_report
            Return dao.GetSensyuseiseki(gameNo, teamNo)
        End Using
    End Function

    '記録４号（投打情報）
    Friend Function PrintReport_KIROKU_TOUDA(ByVal gamedt As DataTable, ByRef printing As Boolean, ByVal iRENRAKU_PRINT As String, ByVal iPrintType As String, ByVal iGengo As String) As Boolean

        ' The defaults are applied before the setting is read, so the Rev02 method also receives
        ' "1" and "日本語" for blank input; Trim on a Nothing argument throws NullReferenceException.
        If String.IsNullOrEmpty(iRENRAKU_PRINT.Trim()) Then
            iRENRAKU_PRINT = "1"
        End If

        If String.IsNullOrEmpty(iGengo.Trim()) Then
            iGengo = "日本語"
        End If

        If UCase(NCCommonLib.AppSettings.Instance.Kiroku4GouPrintType.ToString) = "KIROKU" Then
        Else
            '新フォーマット
            PrintReport_Rev02_KIROKU_TOUDA(gamedt, printing, iRENRAKU_PRINT, iPrintType, iGengo)
            ' Exit Function returns the default False. printing, set by the Rev02 call,
            ' carries the outcome.
            Exit Function
        End If

        Dim strKoukouTeamNo As String
        ' Four report objects are made together: the main report and three sub reports, later
        ' bound after the 記録４号 rows, the 記録６号 batting rows and the 記録５号 pitching rows are merged.
        Dim crR0103 As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim crR0101SUB As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim crR0131SUB As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim crR0111SUB As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsR001 As dsListWork
        Dim dtSokuhou As DataTable
        Dim dtTEAM As DataTable
        Dim dvSort As DataView
        Dim ENGLISH As Boolean = False

        ' English selects the SBR91xx report set. The main report and the three sub reports
        ' are always chosen together.
        If iGengo = "英語" Then
            ' Language alone picks the report set here; iPrintType is not read anywhere in this
            ' method except to pass it to the Rev02 method.
            crR0103 = New SBR9103Report
            crR0101SUB = New SBR9101SUBReport
            crR0131SUB = New SBR9131SUBReport
            crR0111SUB = New SBR9111SUBReport
            ENGLISH = True
        Else
            crR0103 = New SBR0103Report
            crR0101SUB = New SBR0101SUBReport
            crR0131SUB = New SBR0131SUBReport
            crR0111SUB = New SBR0111SUBReport
        End If

        dsR001 = New dsListWork
        dtSokuhou = Nothing
        ' Declared here but created only at the end, after all the data sets are bound.
        Dim prvR010 As NCCommonLib.AbsReportPreview
        Dim dtNagekata As DataTable
        Dim dtPosition As DataTable
        Dim strSenkouTeamNo As String
        Dim dtSenpyo As DataTable
        Dim dtPitcher As DataTable = Nothing
        Dim dtSensyuseiseki As DataTable
        Dim dtKIROKUIN As DataTable = New DataTable
        dtSensyuseiseki = New DataTable
        Dim dtAndaShissaku As DataTable = New DataTable
        dtSenpyo = New DataTable
        Dim dtHonbu As DataTable = New DataTable
        Dim dtUchikata As DataTable
        Dim dtKaijyo As DataTable

        '速報情報を取得
        dtSokuhou = GetSokuhou_Gamedt(gamedt, ENGLISH)

        ' Same early exit as the other entry points. Nothing is previewed.
        If dtSokuhou.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printing = False
            ' All four report objects exist already, so each of them is disposed before returning.
            crR0103.Dispose()
            crR0101SUB.Dispose()
            crR0131SUB.Dispose()
            crR0111SUB.Dispose()
            Return False
        End If
        Dim Taikaimei As String = GetTaikaimei()

        '本部のテーブル情報を取得
        dtHonbu = GetTaikaimeiData()

        ' Adds the same eight String columns as PrintReport when the query lacks them.
        If Not dtSokuhou.Columns.Contains("特記事項１行目") Then
            dtSokuhou.Columns.Add("特記事項１行目")
        End If
        If Not dtSokuhou.Columns.Contains("特記事項２行目") Then
            dtSokuhou.Columns.Add("特記事項２行目")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先区分１") Then
            dtSokuhou.Columns.Add("連絡先区分１")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先１") Then
            dtSokuhou.Columns.Add("連絡先１")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先区分２") Then
            dtSokuhou.Columns.Add("連絡先区分２")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先２") Then
            dtSokuhou.Columns.Add("連絡先２")
        End If
        If Not dtSokuhou.Columns.Contains("会場所在地") Then
            dtSokuhou.Columns.Add("会場所在地")
        End If
        If Not dtSokuhou.Columns.Contains("連絡表示区分") Then
            dtSokuhou.Columns.Add("連絡表示区分")
        End If

        ' AndAlso short-circuits, so Rows is read only when the table exists.
        If Not dtSokuhou Is Nothing AndAlso dtSokuhou.Rows.Count <> 0 Then
            ' One pass per selected game. This loop uses AndAlso tests, but the per-game work is
            ' the same sequence of lookups as in PrintReport.
            For i As Integer = 0 To dtSokuhou.Rows.Count - 1
                dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                If Not dtSensyuseiseki Is Nothing AndAlso dtSensyuseiseki.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("先攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                    dtSokuhou.Rows(i).Item("先攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                End If
                dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("後攻チーム番号").ToString()))
                If Not dtSensyuseiseki Is Nothing AndAlso dtSensyuseiseki.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("後攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                    dtSokuhou.Rows(i).Item("後攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                End If
                ' Unlike the other layouts, this one copies only the commentary title and
                ' body. The 特記事項 columns stay DBNull.
                dtSenpyo = Me.GetSenpyo(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                If Not dtSenpyo Is Nothing AndAlso dtSenpyo.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("戦評タイトル") = dtSenpyo.Rows(0).Item("戦評タイトル").ToString()
                    dtSokuhou.Rows(i).Item("戦評内容") = dtSenpyo.Rows(0).Item("戦評内容").ToString()
                End If

                ' Taikaimei is written first; when ENGLISH is set, the English name replaces it a
                ' few lines below.
                dtSokuhou.Rows(i).Item("大会名") = Taikaimei
                ' Contacts and venue come from row 0 of the 本部 table for every game.
                dtSokuhou.Rows(i).Item("連絡先区分１") = dtHonbu.Rows(0).Item("連絡先区分１").ToString
                dtSokuhou.Rows(i).Item("連絡先１") = dtHonbu.Rows(0).Item("連絡先１").ToString
                dtSokuhou.Rows(i).Item("連絡先区分２") = dtHonbu.Rows(0).Item("連絡先区分２").ToString
                dtSokuhou.Rows(i).Item("連絡先２") = dtHonbu.Rows(0).Item("連絡先２").ToString
                dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地").ToString
                dtSokuhou.Rows(i).Item("会場") = dtHonbu.Rows(0).Item("会場").ToString
                dtSokuhou.Rows(i).Item("連絡表示区分") = iRENRAKU_PRINT

                ' The English tournament name and address replace the Japanese ones for each row;
                ' a blank English value prints blank.
                If ENGLISH Then
                    dtSokuhou.Rows(i).Item("大会名") = dtHonbu.Rows(0).Item("大会名英語表記").ToString
                    dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地英語表記").ToString
                    Try
                        '会場情報をセット
                        Using dao As New Dao_KAIJYO
                            ' English venue lookup by the Japanese 本部 name. A DAO failure
                            ' keeps the Japanese venue.
                            dtKaijyo = dao.FillByKaijyoNm(dtHonbu.Rows(0).Item("会場").ToString)
                            If dtKaijyo Is Nothing OrElse dtKaijyo.Rows.Count = 0 Then
                                dtSokuhou.Rows(i).Item("会場") = ""
                            Else
                                If Not String.IsNullOrEmpty(dtKaijyo.Rows(0).Item("会場名英語表記").ToString) Then
                                    dtSokuhou.Rows(i).Item("会場") = dtKaijyo.Rows(0).Item("会場名英語表記").ToString
                                Else
                                    dtSokuhou.Rows(i).Item("会場") = ""
                                End If
                            End If
                        End Using
                    Catch ex As Exception
                    End Try
                End If

                ' An empty result gets a DBNull row so Rows(0) exists and each count prints as
                ' 0.
                dtAndaShissaku = _SBR008Service.Get_Sokuho_Anda_shissaku(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), dtSokuhou.Rows(i).Item("年月日").ToString())
                If dtAndaShissaku.Rows.Count = 0 Then
                    dtAndaShissaku.Rows.Add()
                End If

                '勝敗追加
                dtSokuhou.Rows(i).Item("先攻勝敗") = ""
                dtSokuhou.Rows(i).Item("後攻勝敗") = ""
                ' Reset before the format test, so games in a format other than "１" print no
                ' record.
                dtSokuhou.Rows(i).Item("試合形式") = ""

                ' Full-width "１" only.
                If dtHonbu.Rows(0).Item("試合形式").ToString = "１" Then
                    dtSokuhou.Rows(i).Item("試合形式") = "１"
                    dtSokuhou.Rows(i).Item("コメント") = ""

                    If ENGLISH Then
                        ' The English record for 先攻 and then 後攻 in one block; each count adds "nW
                        ' ", "nL " or "nD " in that order.
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "W "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "L "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                            dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "D "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "W "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "L "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                            dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "D "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                        End If
                    Else
                        ' Japanese record; each text ends with a space after 分, for example "0勝 0敗
                        ' 3分 " for three draws only.
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "勝 "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "敗 "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                            dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "分 "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "勝 "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "敗 "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                            dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "分 "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                        End If
                    End If
                End If

                ' Eight kana lookups per game, each skipped silently when the lookup returns no
                ' row.
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("球審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("球審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("一塁塁審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("一塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("二塁塁審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("二塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("三塁塁審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("三塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("記録員").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("記録員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("放送員").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("放送員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審１").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("副審１カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審２").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("副審２カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If

                ' Uses the PrintReport argument scheme: "4", "3" and "2" fill 本塁打, 三塁打 and
                ' 二塁打.
                dtPitcher = Me.Get_SensyuSeiseki_Pitcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "0", ENGLISH)
                ' Pitcher list for the 先攻 team, with ○/● or W:/L: prefixes from convertSyohai.
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                            convertSyohai(shouhai, ENGLISH)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("先攻投手") = dtSokuhou.Rows(i).Item("先攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.Get_SensyuSeiseki_Catcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "1", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("先攻捕手") = dtSokuhou.Rows(i).Item("先攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                ' Home runs use kubun "4" in this layout; each name is followed by its circled
                ' count from ConverHonsu.
                dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "4", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("先攻本塁打") = dtSokuhou.Rows(i).Item("先攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "3", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("先攻三塁打") = dtSokuhou.Rows(i).Item("先攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "2", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("先攻二塁打") = dtSokuhou.Rows(i).Item("先攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                ' 後攻 pitcher list; filtering by 後攻チーム番号 keeps only that team's rows.
                dtPitcher = Me.Get_SensyuSeiseki_Pitcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "0", "0", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                            convertSyohai(shouhai, ENGLISH)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("後攻投手") = dtSokuhou.Rows(i).Item("後攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.Get_SensyuSeiseki_Catcher(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "0", "1", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("後攻捕手") = dtSokuhou.Rows(i).Item("後攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                ' 後攻 home runs, then triples and doubles, each built into its own 後攻 column.
                dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "4", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("後攻本塁打") = dtSokuhou.Rows(i).Item("後攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "3", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("後攻三塁打") = dtSokuhou.Rows(i).Item("後攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.Get_SensyuSeiseki_Batter(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "2", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("後攻二塁打") = dtSokuhou.Rows(i).Item("後攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If
            Next
        End If

        ' Runs after the loop, because the blocks read the catcher, triple and double lists.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            ' English labels; the 捕手, 三塁打 and 二塁打 columns are read here and left as plain lists.
            If ENGLISH Then
                dtSokuhou.Rows(i).Item("先攻投手") = "(P)" & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & "(C)" & dtSokuhou.Rows(i).Item("先攻捕手").ToString
                dtSokuhou.Rows(i).Item("後攻投手") = "(P)" & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & "(C)" & dtSokuhou.Rows(i).Item("後攻捕手").ToString

                ' All branches give the same HR/3B/2B three-line block. An empty list leaves
                ' its label alone.
                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                End If

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "(HR)" & Chr(13) & Chr(10) & "(3B)" & Chr(13) & Chr(10) & "(2B)" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                End If
            Else
                ' Japanese labels with the same block shape as the English branch.
                dtSokuhou.Rows(i).Item("先攻投手") = "（投　手）" & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & "（捕　手）" & dtSokuhou.Rows(i).Item("先攻捕手").ToString
                dtSokuhou.Rows(i).Item("後攻投手") = "（投　手）" & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & "（捕　手）" & dtSokuhou.Rows(i).Item("後攻捕手").ToString

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("先攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
                End If

                If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                Else
                    dtSokuhou.Rows(i).Item("後攻本塁打") = "（本塁打）" & Chr(13) & Chr(10) & "（三塁打）" & Chr(13) & Chr(10) & "（二塁打）" & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
                End If
            End If
        Next

        ' Sorts the game rows by 試合番号 before merging into dtSBR010. If that column is a string
        ' type, "10" sorts before "2".
        dvSort = dtSokuhou.DefaultView
        dvSort.Sort = "試合番号"
        ' ToTable copies the sorted view, so dtSokuhou itself keeps its original order and the
        ' merge takes the rows in sorted order.
        dsR001.dtSBR010.Merge(dvSort.ToTable)
        ' The same dsListWork instance is bound again after each later merge, each time to a
        ' different report object.
        crR0101SUB.SetDataSource(dsR001)

        ' Starts from the teams of the first selected game. Each 記録６号 and 記録５号 row then takes
        ' the 先攻 team of its own game before its prefix is chosen.
        strSenkouTeamNo = gamedt.Rows(0).Item("先攻チーム番号").ToString
        strKoukouTeamNo = gamedt.Rows(0).Item("後攻チーム番号").ToString
        dtTEAM = Nothing

        '記録６号（打撃情報）
        dtSokuhou = GetKiroku6gou(gamedt)
        ' Added without a Contains check, so the 記録６号 query result must not already have a 見出1
        ' column, or Add throws.
        dtSokuhou.Columns.Add("見出1")
        ' One pass over the 記録６号 rows: each row gets a No. heading, the tournament name with a
        ' side prefix, the player name, joined positions and batting side.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            dtSokuhou.Rows(i).Item("見出1") = "No."
            ' Taikaimei is written first, so the side prefix below lands in front of the
            ' tournament name rather than the query's own value.
            dtSokuhou.Rows(i).Item("大会名") = Taikaimei
            ' Name lookup by team number and uniform number. Integer.Parse requires チーム番号 to
            ' be numeric.
            dtPitcher = GetSensyu6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                ' Only row 0 of the player lookup is used; no match leaves 氏名 as the 記録６号 query
                ' returned it.
                dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("選手名").ToString
            End If
            dtSokuhou.Rows(i).Item("位置") = String.Empty
            dtPosition = getPosition6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtPosition Is Nothing AndAlso dtPosition.Rows.Count <> 0 Then
                For ii As Integer = 0 To dtPosition.Rows.Count - 1
                    ' Joins every position row with a leading space, and Trim drops the first
                    ' one. For example, "投" and "一" give "投 一".
                    dtSokuhou.Rows(i).Item("位置") = dtSokuhou.Rows(i).Item("位置").ToString & " " & dtPosition.Rows(ii).Item("位置").ToString
                Next
                ' Trim runs only when positions were found. With none, 位置 stays "" from the
                ' reset above.
                dtSokuhou.Rows(i).Item("位置") = Trim(dtSokuhou.Rows(i).Item("位置").ToString)
            End If
            ' 打方 comes from row 0 of the batting-side lookup; no row leaves the query's value.
            dtUchikata = GetUchikata6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtUchikata Is Nothing AndAlso dtUchikata.Rows.Count > 0 Then
                dtSokuhou.Rows(i).Item("打方") = dtUchikata.Rows(0).Item("打方").ToString
            End If
            ' When no gamedt row matches, strSenkouTeamNo keeps the value left by the previous
            ' row, or the first game's 先攻 team for row 0, and the prefix is chosen against that
            ' value.
            For ii As Integer = 0 To gamedt.Rows.Count - 1
                If gamedt.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString Then
                    strSenkouTeamNo = gamedt.Rows(ii).Item("先攻チーム番号").ToString
                    Exit For
                End If
            Next
            ' Puts "0" (先攻) or "1" in front of 大会名 so the text carries the batting side. For
            ' example, "0" plus the tournament name marks the 先攻 team.
            If dtSokuhou.Rows(i).Item("チーム番号").ToString = strSenkouTeamNo Then
                ' For example, in a game whose 先攻チーム番号 is 3, a row for team 3 gets "0" plus the
                ' name and a row for team 7 gets "1" plus the name. The comparison is on text, so
                ' "3" and "03" differ.
                dtSokuhou.Rows(i).Item("大会名") = "0" & dtSokuhou.Rows(i).Item("大会名").ToString
            Else
                dtSokuhou.Rows(i).Item("大会名") = "1" & dtSokuhou.Rows(i).Item("大会名").ToString
            End If
            ' English team and player names are replaced inside one Try, so a failed team lookup
            ' also skips the player-name step for that row.
            If ENGLISH Then
                ' English team name and FirstName LastName replace the Japanese values. No
                ' match, or any failure before the name step, leaves an empty name or the
                ' Japanese text.
                Try
                    Using dao As New Dao_TEAM
                        dtTEAM = dao.FillByTeamNM(dtSokuhou.Rows(i).Item("チーム名").ToString)
                        If dtTEAM Is Nothing OrElse dtTEAM.Rows.Count = 0 Then
                            dtSokuhou.Rows(i).Item("チーム名") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtTEAM.Rows(0).Item("チーム名英語表記").ToString) Then
                                dtSokuhou.Rows(i).Item("チーム名") = dtTEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                dtSokuhou.Rows(i).Item("チーム名") = ""
                            End If
                        End If
                    End Using
                    dtPitcher = GetSensyu6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
                    If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                        ' FirstName and LastName are joined with one space; if either is empty,
                        ' the result has a leading or trailing space, such as " X".
                        dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("FirstName").ToString & " " & dtPitcher.Rows(0).Item("LastName").ToString
                    Else
                        dtSokuhou.Rows(i).Item("氏名") = ""
                    End If
                Catch ex As Exception
                End Try
            End If
        Next
        ' 記録６号 rows go into dtSBR013 in query order; this layout does not sort them.
        dsR001.dtSBR013.Merge(dtSokuhou)
        crR0131SUB.SetDataSource(dsR001)

        '記録５号（投手情報）
        dtSokuhou = GetKirokuNo5Data(gamedt)
        ' Added unconditionally, so the 記録５号 query must not already carry 見出1.
        dtSokuhou.Columns.Add("見出1")
        ' Runs after the 記録４号 and 記録６号 data were built. An empty 記録５号 result aborts the whole
        ' print with the same message, while an empty 記録６号 result does not.
        If dtSokuhou.Rows.Count = 0 Then
            ' This exit comes after three tables were merged into the dataset; they are dropped
            ' with it, and all four report objects are released.
            _MessageProvider("E0042").Show()
            printing = False
            crR0103.Dispose()
            crR0101SUB.Dispose()
            crR0131SUB.Dispose()
            crR0111SUB.Dispose()
            Return False
        End If
        ' Pitcher rows get the same No. heading and side prefix; the throwing arm comes from row 0
        ' of GetNagekata.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            dtSokuhou.Rows(i).Item("見出1") = "No."
            ' The throwing arm comes from the lookup that passes 2 as the third argument. 打方
            ' comes from the same DAO method with 1.
            dtNagekata = GetNagekata(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtNagekata Is Nothing AndAlso dtNagekata.Rows.Count > 0 Then
                dtSokuhou.Rows(i).Item("投方") = dtNagekata.Rows(0).Item("投方").ToString
            End If
            ' Same carry-over as in the 記録６号 loop: strSenkouTeamNo is not reset between the loops,
            ' so an unmatched game compares against the last value set there or in an earlier row
            ' here.
            For ii As Integer = 0 To gamedt.Rows.Count - 1
                If gamedt.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString Then
                    strSenkouTeamNo = gamedt.Rows(ii).Item("先攻チーム番号").ToString
                    Exit For
                End If
            Next
            ' Prefix rule as for 記録６号. 大会名 here is whatever the 記録５号 query returned, because
            ' this loop never sets it to Taikaimei.
            If dtSokuhou.Rows(i).Item("チーム番号").ToString = strSenkouTeamNo Then
                dtSokuhou.Rows(i).Item("大会名") = "0" & dtSokuhou.Rows(i).Item("大会名").ToString
            Else
                dtSokuhou.Rows(i).Item("大会名") = "1" & dtSokuhou.Rows(i).Item("大会名").ToString
            End If
            ' Here the team lookup has its own Try and the player lookup runs outside it, so a
            ' failure in GetSensyu6gou or Integer.Parse ends the method.
            If ENGLISH Then
                Try
                    Using dao As New Dao_TEAM
                        dtTEAM = dao.FillByTeamNM(dtSokuhou.Rows(i).Item("チーム名").ToString)
                        If dtTEAM Is Nothing OrElse dtTEAM.Rows.Count = 0 Then
                            dtSokuhou.Rows(i).Item("チーム名") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtTEAM.Rows(0).Item("チーム名英語表記").ToString) Then
                                dtSokuhou.Rows(i).Item("チーム名") = dtTEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                dtSokuhou.Rows(i).Item("チーム名") = ""
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
                dtPitcher = GetSensyu6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("FirstName").ToString & " " & dtPitcher.Rows(0).Item("LastName").ToString
                Else
                    dtSokuhou.Rows(i).Item("氏名") = ""
                End If
            End If
        Next
        ' The pitcher rows go into dtSBR011 unsorted.
        dsR001.dtSBR011.Merge(dtSokuhou)
        crR0111SUB.SetDataSource(dsR001)

        ' The main report's table dtSBR0103 is filled from the 記録５号 rows sorted by 試合番号, not
        ' from the 記録４号 rows.
        dvSort = dtSokuhou.DefaultView
        ' The main report table comes from the pitcher rows, so a selected game with no 記録５号 rows
        ' has no row in dtSBR0103.
        dvSort.Sort = "試合番号"
        dsR001.dtSBR0103.Merge(dvSort.ToTable)
        crR0103.SetDataSource(dsR001)

        ' Every report object in this set is landscape, unlike the portrait single sheet.
        crR0101SUB.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        crR0131SUB.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        crR0111SUB.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        crR0103.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape

        '帳票出力
        prvR010 = New NCCommonLib.AbsReportPreview
        ' The preview is created only after every table is bound; no window exists before this
        ' point.
        With prvR010
            .Text = "記録４号（投打情報）"
            ' Only crR0103 is shown. The three sub-report objects received the same dsListWork
            ' instance above.
            ._cr = crR0103
            ._pdfFileName = "記録４号（投打情報）"
            ' printing becomes True only on this path, just before the modal dialog.
            printing = True
            .ShowDialog()
        End With

        ' The preview form, the main report and the three sub-report objects are disposed here.
        prvR010.Dispose()
        crR0103.Dispose()
        crR0101SUB.Dispose()
        crR0131SUB.Dispose()
        crR0111SUB.Dispose()

        ' True once the preview closes; the two early exits return False, and the Rev02 hand-off
        ' leaves the default False.
        Return True

    End Function

    ''' <summary>
    ''' The Rev02 layout for the 投打 print. It uses GetSensyu for players, per-game side prefixes
    ''' for the sub tables, and labels on the composed blocks that follow the chosen language.
    ''' </summary>
    Friend Function PrintReport_Rev02_KIROKU_TOUDA(ByVal gameDt As DataTable, ByRef printing As Boolean, ByVal iRENRAKU_PRINT As String, ByVal iPrintType As String, ByVal iGengo As String) As Boolean

        ' Report objects are chosen by language alone; iPrintType is passed in but not read by
        ' this method.
        Dim crR0103 As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim crR0101SUB As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim crR0131SUB As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim crR0111SUB As CrystalDecisions.CrystalReports.Engine.ReportClass
        Dim dsR001 As dsListWork
        Dim dtSokuhou As DataTable
        Dim dtTEAM As DataTable
        Dim dvSort As DataView
        Dim ENGLISH As Boolean = False

        If iGengo = "英語" Then
            crR0103 = New SBR9103Report
            crR0101SUB = New SBR9101SUBReport
            crR0131SUB = New SBR9131SUBReport
            crR0111SUB = New SBR9111SUBReport
            ENGLISH = True
        Else
            crR0103 = New SBR0103Report
            crR0101SUB = New SBR0101SUBReport
            crR0131SUB = New SBR0131SUBReport
            crR0111SUB = New SBR0111SUBReport
        End If

        dsR001 = New dsListWork
        dtSokuhou = Nothing
        Dim prvR010 As NCCommonLib.AbsReportPreview
        Dim dtNagekata As DataTable
        Dim dtPosition As DataTable
        Dim dtSenpyo As DataTable
        Dim dtPitcher As DataTable = Nothing
        Dim dtSensyuseiseki As DataTable
        Dim dtKIROKUIN As DataTable = New DataTable
        dtSensyuseiseki = New DataTable
        dtSenpyo = New DataTable
        Dim dtAndaShissaku As DataTable
        Dim dtHonbu As DataTable = New DataTable
        dtAndaShissaku = New DataTable
        Dim dtUchikata As DataTable
        Dim dtKaijyo As DataTable

        '速報情報を取得
        dtSokuhou = GetSokuhou_Gamedt(gameDt, ENGLISH)

        ' Same early exit on no matching game.
        If dtSokuhou.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printing = False
            crR0103.Dispose()
            crR0101SUB.Dispose()
            crR0131SUB.Dispose()
            crR0111SUB.Dispose()
            Return False
        End If
        Dim Taikaimei As String = GetTaikaimei()

        '本部のテーブル情報を取得
        dtHonbu = GetTaikaimeiData()

        ' The same String columns as in the other layouts; here the two 特記事項 columns are filled in
        ' the loop below.
        If Not dtSokuhou.Columns.Contains("特記事項１行目") Then
            dtSokuhou.Columns.Add("特記事項１行目")
        End If
        If Not dtSokuhou.Columns.Contains("特記事項２行目") Then
            dtSokuhou.Columns.Add("特記事項２行目")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先区分１") Then
            dtSokuhou.Columns.Add("連絡先区分１")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先１") Then
            dtSokuhou.Columns.Add("連絡先１")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先区分２") Then
            dtSokuhou.Columns.Add("連絡先区分２")
        End If
        If Not dtSokuhou.Columns.Contains("連絡先２") Then
            dtSokuhou.Columns.Add("連絡先２")
        End If
        If Not dtSokuhou.Columns.Contains("会場所在地") Then
            dtSokuhou.Columns.Add("会場所在地")
        End If
        If Not dtSokuhou.Columns.Contains("連絡表示区分") Then
            dtSokuhou.Columns.Add("連絡表示区分")
        End If

        If Not dtSokuhou Is Nothing AndAlso dtSokuhou.Rows.Count <> 0 Then
            For i As Integer = 0 To dtSokuhou.Rows.Count - 1
                ' Integer.Parse on both numbers, so the game and team columns have to hold numeric
                ' text or the method throws.
                dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                If Not dtSensyuseiseki Is Nothing AndAlso dtSensyuseiseki.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("先攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                    dtSokuhou.Rows(i).Item("先攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                End If
                dtSensyuseiseki = Me.GetSensyuSeiseki(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("後攻チーム番号").ToString()))
                If Not dtSensyuseiseki Is Nothing AndAlso dtSensyuseiseki.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("後攻安打数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("安打").ToString())
                    dtSokuhou.Rows(i).Item("後攻失策数") = Integer.Parse(dtSensyuseiseki.Rows(0).Item("失策").ToString())
                End If
                ' This layout keeps the commentary note and splits it into two lines like
                ' PrintReport.
                dtSenpyo = Me.GetSenpyo(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), Integer.Parse(dtSokuhou.Rows(i).Item("先攻チーム番号").ToString()))
                If Not dtSenpyo Is Nothing AndAlso dtSenpyo.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("戦評タイトル") = dtSenpyo.Rows(0).Item("戦評タイトル").ToString()
                    dtSokuhou.Rows(i).Item("戦評内容") = dtSenpyo.Rows(0).Item("戦評内容").ToString()

                    '特記事項内容が空文字（""）かを判定する
                    If dtSenpyo.Rows(0).Item("特記事項").ToString.Trim() <> "" Then
                        ' Empty Catch: a failure leaves the note lines unwritten, while the title
                        ' and body set above are kept.
                        Try
                            Dim tmpText As String = dtSenpyo.Rows(0).Item("特記事項").ToString
                            Dim txtLen As Integer = dtSenpyo.Rows(0).Item("特記事項").ToString.Length
                            If InStr(tmpText, vbNewLine) <> 0 Then
                                Dim arrText() As String = Split(tmpText, vbNewLine)
                                dtSokuhou.Rows(i).Item("特記事項１行目") = arrText(0)
                                dtSokuhou.Rows(i).Item("特記事項２行目") = arrText(1)
                            Else
                                ' Without a break the note is cut at 50 characters; a
                                ' 120-character note gives 50 and 70.
                                If txtLen > 50 Then
                                    dtSokuhou.Rows(i).Item("特記事項１行目") = tmpText.Substring(0, 50)
                                    dtSokuhou.Rows(i).Item("特記事項２行目") = tmpText.Substring(50, txtLen - 50)
                                Else
                                    dtSokuhou.Rows(i).Item("特記事項１行目") = tmpText.Substring(0, txtLen)
                                    dtSokuhou.Rows(i).Item("特記事項２行目") = ""
                                End If
                            End If
                        Catch ex As Exception
                        End Try
                    End If
                End If

                ' All rows share row 0 of the 本部 table.
                dtSokuhou.Rows(i).Item("大会名") = Taikaimei
                dtSokuhou.Rows(i).Item("連絡先区分１") = dtHonbu.Rows(0).Item("連絡先区分１").ToString
                dtSokuhou.Rows(i).Item("連絡先１") = dtHonbu.Rows(0).Item("連絡先１").ToString
                dtSokuhou.Rows(i).Item("連絡先区分２") = dtHonbu.Rows(0).Item("連絡先区分２").ToString
                dtSokuhou.Rows(i).Item("連絡先２") = dtHonbu.Rows(0).Item("連絡先２").ToString
                dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地").ToString
                dtSokuhou.Rows(i).Item("会場") = dtHonbu.Rows(0).Item("会場").ToString
                dtSokuhou.Rows(i).Item("連絡表示区分") = iRENRAKU_PRINT

                ' English replaces the tournament name, address and venue; a DAO failure keeps the
                ' Japanese venue written above.
                If ENGLISH Then
                    dtSokuhou.Rows(i).Item("大会名") = dtHonbu.Rows(0).Item("大会名英語表記").ToString
                    dtSokuhou.Rows(i).Item("会場所在地") = dtHonbu.Rows(0).Item("会場所在地英語表記").ToString
                    Try
                        '会場情報をセット
                        Using dao As New Dao_KAIJYO
                            dtKaijyo = dao.FillByKaijyoNm(dtHonbu.Rows(0).Item("会場").ToString)
                            If dtKaijyo Is Nothing OrElse dtKaijyo.Rows.Count = 0 Then
                                dtSokuhou.Rows(i).Item("会場") = ""
                            Else
                                If Not String.IsNullOrEmpty(dtKaijyo.Rows(0).Item("会場名英語表記").ToString) Then
                                    dtSokuhou.Rows(i).Item("会場") = dtKaijyo.Rows(0).Item("会場名英語表記").ToString
                                Else
                                    dtSokuhou.Rows(i).Item("会場") = ""
                                End If
                            End If
                        End Using
                    Catch ex As Exception
                    End Try
                End If

                ' The kana lookups come before the record text in this method; they write only the
                ' カナ columns.
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("球審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("球審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("一塁塁審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("一塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("二塁塁審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("二塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("三塁塁審").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("三塁塁審カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("記録員").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("記録員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("放送員").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("放送員カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審１").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("副審１カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If
                dtKIROKUIN = GetSinpanKirokuinKana(dtSokuhou.Rows(i).Item("副審２").ToString)
                If Not dtKIROKUIN Is Nothing AndAlso dtKIROKUIN.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("副審２カナ") = dtKIROKUIN.Rows(0).Item("仮名").ToString()
                End If

                '勝敗追加
                dtSokuhou.Rows(i).Item("先攻勝敗") = ""
                dtSokuhou.Rows(i).Item("後攻勝敗") = ""
                dtSokuhou.Rows(i).Item("試合形式") = ""

                ' An empty result gets one DBNull row so every count reads as 0.
                dtAndaShissaku = _SBR008Service.Get_Sokuho_Anda_shissaku(Integer.Parse(dtSokuhou.Rows(i).Item("試合番号").ToString()), dtSokuhou.Rows(i).Item("年月日").ToString())
                If dtAndaShissaku.Rows.Count = 0 Then
                    dtAndaShissaku.Rows.Add()
                End If

                ' Full-width "１" only.
                If dtHonbu.Rows(0).Item("試合形式").ToString = "１" Then
                    dtSokuhou.Rows(i).Item("試合形式") = "１"
                    dtSokuhou.Rows(i).Item("コメント") = ""

                    If ENGLISH Then
                        ' English counts; an empty 先勝数 still adds "0W " to the text but leaves the
                        ' integer column 先勝数 untouched.
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "W "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "L "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                            dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "D "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "W "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "W "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "L "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "L "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                            dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "D "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "D "
                        End If
                    Else
                        ' Japanese counts in the same order; each suffix 勝, 敗 or 分 is followed by
                        ' a half-width space.
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("先勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先勝数").ToString) & "勝 "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("先敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先敗数").ToString) & "敗 "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("先分数").ToString) Then
                            dtSokuhou.Rows(i).Item("先分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString)
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("先分数").ToString) & "分 "
                        Else
                            dtSokuhou.Rows(i).Item("先攻勝敗") = dtSokuhou.Rows(i).Item("先攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後勝数").ToString) Then
                            dtSokuhou.Rows(i).Item("後勝数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後勝数").ToString) & "勝 "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "勝 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後敗数").ToString) Then
                            dtSokuhou.Rows(i).Item("後敗数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後敗数").ToString) & "敗 "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "敗 "
                        End If
                        If Not String.IsNullOrEmpty(dtAndaShissaku.Rows(0).Item("後分数").ToString) Then
                            dtSokuhou.Rows(i).Item("後分数") = Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString)
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse(dtAndaShissaku.Rows(0).Item("後分数").ToString) & "分 "
                        Else
                            dtSokuhou.Rows(i).Item("後攻勝敗") = dtSokuhou.Rows(i).Item("後攻勝敗").ToString & Integer.Parse("0".ToString()) & "分 "
                        End If
                    End If
                End If

                ' The fourth argument maps 0 to 投手, 1 to 捕手, 2 to 本塁打, 3 to 三塁打 and 4 to 二塁打.
                ' 後攻 calls pass "1" as the third argument.
                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "0", ENGLISH)
                ' Side "0" and kubun "0" give the 先攻 pitchers; each matching row adds its prefix
                ' and name.
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                            convertSyohai(shouhai, ENGLISH)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("先攻投手") = dtSokuhou.Rows(i).Item("先攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "1", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("先攻捕手") = dtSokuhou.Rows(i).Item("先攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                ' kubun "2" is the home-run list here; ConverHonsu gives the circled suffix.
                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "2", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("先攻本塁打") = dtSokuhou.Rows(i).Item("先攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "3", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("先攻三塁打") = dtSokuhou.Rows(i).Item("先攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("先攻チーム番号").ToString(), "0", "4", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("先攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("先攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("先攻二塁打") = dtSokuhou.Rows(i).Item("先攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                ' This layout uses side "1" for all five 後攻 kinds, while PrintReport_KIROKU_TOUDA
                ' passes "0" for 後攻 pitchers and catchers.
                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "0", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim shouhai As String = dtPitcher.Rows(ii).Item("勝敗投手").ToString
                            convertSyohai(shouhai, ENGLISH)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻投手") = shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("後攻投手") = dtSokuhou.Rows(i).Item("後攻投手").ToString & "," & shouhai & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "1", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻捕手") = dtPitcher.Rows(ii).Item("選手名称").ToString
                            Else
                                dtSokuhou.Rows(i).Item("後攻捕手") = dtSokuhou.Rows(i).Item("後攻捕手").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "2", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻本塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("後攻本塁打") = dtSokuhou.Rows(i).Item("後攻本塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "3", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻三塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("後攻三塁打") = dtSokuhou.Rows(i).Item("後攻三塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If

                dtPitcher = Me.GetSensyu(dtSokuhou.Rows(i).Item("試合番号").ToString(), dtSokuhou.Rows(i).Item("後攻チーム番号").ToString(), "1", "4", ENGLISH)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    For ii As Integer = 0 To dtPitcher.Rows.Count - 1
                        If dtPitcher.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString And dtPitcher.Rows(ii).Item("チーム番号").ToString = dtSokuhou.Rows(i).Item("後攻チーム番号").ToString Then
                            Dim honsu As String = dtPitcher.Rows(ii).Item("本数").ToString
                            ConverHonsu(honsu)
                            If ii = 0 Then
                                dtSokuhou.Rows(i).Item("後攻二塁打") = dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            Else
                                dtSokuhou.Rows(i).Item("後攻二塁打") = dtSokuhou.Rows(i).Item("後攻二塁打").ToString & "," & dtPitcher.Rows(ii).Item("選手名称").ToString & honsu
                            End If
                        End If
                    Next
                End If
            Next
        End If

        ' This pass uses English labels when ENGLISH is True and Japanese labels otherwise. It must run
        ' after the loop, which fills the lists it reads.
        Dim lblP As String = If(ENGLISH, "(P)", "（投　手）")
        ' The labels are picked once from ENGLISH and give the same block text as
        ' PrintReport_Rev02. Unlike that method, this pass does not clear コメント in English mode.
        Dim lblC As String = If(ENGLISH, "(C)", "（捕　手）")
        Dim lblHR As String = If(ENGLISH, "(HR)", "（本塁打）")
        Dim lbl3B As String = If(ENGLISH, "(3B)", "（三塁打）")
        Dim lbl2B As String = If(ENGLISH, "(2B)", "（二塁打）")
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            ' For pitchers "W:A" and catcher "B", the English cell becomes "(P)W:A", then CRLF,
            ' then "(C)B".
            dtSokuhou.Rows(i).Item("先攻投手") = lblP & dtSokuhou.Rows(i).Item("先攻投手").ToString & Chr(13) & Chr(10) & lblC & dtSokuhou.Rows(i).Item("先攻捕手").ToString
            dtSokuhou.Rows(i).Item("後攻投手") = lblP & dtSokuhou.Rows(i).Item("後攻投手").ToString & Chr(13) & Chr(10) & lblC & dtSokuhou.Rows(i).Item("後攻捕手").ToString

            ' All branches give the same three-line layout, with empty lists leaving only
            ' their label.
            If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                dtSokuhou.Rows(i).Item("先攻本塁打") = lblHR & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & lbl3B & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
            ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                dtSokuhou.Rows(i).Item("先攻本塁打") = lblHR & dtSokuhou.Rows(i).Item("先攻本塁打").ToString & Chr(13) & Chr(10) & lbl3B & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
            ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("先攻三塁打").ToString) Then
                dtSokuhou.Rows(i).Item("先攻本塁打") = lblHR & Chr(13) & Chr(10) & lbl3B & dtSokuhou.Rows(i).Item("先攻三塁打").ToString & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
            Else
                dtSokuhou.Rows(i).Item("先攻本塁打") = lblHR & Chr(13) & Chr(10) & lbl3B & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("先攻二塁打").ToString
            End If

            If Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                dtSokuhou.Rows(i).Item("後攻本塁打") = lblHR & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & lbl3B & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
            ElseIf Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                dtSokuhou.Rows(i).Item("後攻本塁打") = lblHR & dtSokuhou.Rows(i).Item("後攻本塁打").ToString & Chr(13) & Chr(10) & lbl3B & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
            ElseIf String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻本塁打").ToString) And Not String.IsNullOrEmpty(dtSokuhou.Rows(i).Item("後攻三塁打").ToString) Then
                dtSokuhou.Rows(i).Item("後攻本塁打") = lblHR & Chr(13) & Chr(10) & lbl3B & dtSokuhou.Rows(i).Item("後攻三塁打").ToString & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
            Else
                dtSokuhou.Rows(i).Item("後攻本塁打") = lblHR & Chr(13) & Chr(10) & lbl3B & Chr(13) & Chr(10) & lbl2B & dtSokuhou.Rows(i).Item("後攻二塁打").ToString
            End If
        Next

        ' Game rows are sorted by 試合番号 before the merge into dtSBR010.
        dvSort = dtSokuhou.DefaultView
        dvSort.Sort = "試合番号"
        ' ToTable gives the sorted copy for dtSBR010; dtSokuhou is reassigned next, so its own row
        ' order does not matter afterwards.
        dsR001.dtSBR010.Merge(dvSort.ToTable)
        crR0101SUB.SetDataSource(dsR001)

        '記録６号（打撃情報）
        dtSokuhou = GetKiroku6gou(gameDt)
        ' Added unconditionally; the 記録６号 query must not already have 見出1.
        dtSokuhou.Columns.Add("見出1")
        dtTEAM = Nothing
        ' 記録６号 rows: heading, tournament name, player name, positions, batting side and then the
        ' side prefix; the prefix has to come after 大会名 is reset to Taikaimei.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            dtSokuhou.Rows(i).Item("見出1") = "No."
            dtSokuhou.Rows(i).Item("大会名") = Taikaimei
            ' Integer.Parse requires チーム番号. English picks FirstName LastName, otherwise 選手名.
            ' No match leaves 氏名 as fetched.
            dtPitcher = GetSensyu6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                ' With a match, English takes FirstName and LastName, and Japanese takes 選手名.
                If ENGLISH Then
                    dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("FirstName").ToString & " " & dtPitcher.Rows(0).Item("LastName").ToString
                Else
                    dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("選手名").ToString
                End If
            End If
            ' The English block repeats the name lookup and blanks 氏名 on no match. Any
            ' exception keeps whatever was set before it.
            If ENGLISH Then
                Try
                    Using dao As New Dao_TEAM
                        dtTEAM = dao.FillByTeamNM(dtSokuhou.Rows(i).Item("チーム名").ToString)
                        If dtTEAM Is Nothing OrElse dtTEAM.Rows.Count = 0 Then
                            dtSokuhou.Rows(i).Item("チーム名") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtTEAM.Rows(0).Item("チーム名英語表記").ToString) Then
                                dtSokuhou.Rows(i).Item("チーム名") = dtTEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                dtSokuhou.Rows(i).Item("チーム名") = ""
                            End If
                        End If
                    End Using
                    dtPitcher = GetSensyu6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
                    If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                        dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("FirstName").ToString & " " & dtPitcher.Rows(0).Item("LastName").ToString
                    Else
                        dtSokuhou.Rows(i).Item("氏名") = ""
                    End If
                Catch ex As Exception
                End Try
            End If
            dtSokuhou.Rows(i).Item("位置") = String.Empty
            dtPosition = getPosition6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtPosition Is Nothing AndAlso dtPosition.Rows.Count <> 0 Then
                For ii As Integer = 0 To dtPosition.Rows.Count - 1
                    ' Positions are joined with spaces and the leading one is trimmed. For
                    ' example, "捕" and "三" give "捕 三".
                    dtSokuhou.Rows(i).Item("位置") = dtSokuhou.Rows(i).Item("位置").ToString & " " & dtPosition.Rows(ii).Item("位置").ToString
                Next
                dtSokuhou.Rows(i).Item("位置") = Trim(dtSokuhou.Rows(i).Item("位置").ToString)
            End If
            dtUchikata = GetUchikata6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtUchikata Is Nothing AndAlso dtUchikata.Rows.Count > 0 Then
                dtSokuhou.Rows(i).Item("打方") = dtUchikata.Rows(0).Item("打方").ToString
            End If
            ' The side is decided per game: a row whose game is in gameDt gets "0" for that
            ' game's 先攻 team and "1" otherwise. A row whose game is not in gameDt gets no
            ' prefix, and duplicate game entries in gameDt add one prefix per entry.
            For ii As Integer = 0 To gameDt.Rows.Count - 1
                ' Game numbers are matched as text against gameDt.
                If gameDt.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString Then
                    If gameDt.Rows(ii).Item("先攻チーム番号").ToString = dtSokuhou.Rows(i).Item("チーム番号").ToString Then
                        ' For a row of team 5 in a game whose 先攻チーム番号 is 5, 大会名 becomes "0"
                        ' followed by the name; team 8 in the same game gets "1".
                        dtSokuhou.Rows(i).Item("大会名") = "0" & dtSokuhou.Rows(i).Item("大会名").ToString
                    Else
                        dtSokuhou.Rows(i).Item("大会名") = "1" & dtSokuhou.Rows(i).Item("大会名").ToString
                    End If
                End If
            Next
        Next
        dvSort = dtSokuhou.DefaultView
        ' Sorts by the prefixed 大会名. All rows share Taikaimei, so "0…" rows (先攻) come before
        ' "1…" rows, and rows without a prefix sort by the bare name. The original order is
        ' not kept within a side.
        dvSort.Sort = "大会名"
        ' Rows enter dtSBR013 in the order of the 大会名 sort.
        dsR001.dtSBR013.Merge(dvSort.ToTable)
        crR0131SUB.SetDataSource(dsR001)

        '記録５号（投手情報）
        dtSokuhou = GetKirokuNo5Data(gameDt)
        ' Added without a Contains check.
        dtSokuhou.Columns.Add("見出1")
        ' Aborts after the 記録４号 and 記録６号 tables are built. Only an empty 記録５号 result stops the
        ' print.
        If dtSokuhou.Rows.Count = 0 Then
            _MessageProvider("E0042").Show()
            printing = False
            crR0103.Dispose()
            crR0101SUB.Dispose()
            crR0131SUB.Dispose()
            crR0111SUB.Dispose()
            Return False
        End If
        ' Pitcher rows: heading, throwing arm, English names, then the side prefix on the query's
        ' 大会名.
        For i As Integer = 0 To dtSokuhou.Rows.Count - 1
            dtSokuhou.Rows(i).Item("見出1") = "No."
            ' Integer.Parse requires a numeric チーム番号 in each 記録５号 row.
            dtNagekata = GetNagekata(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
            If Not dtNagekata Is Nothing AndAlso dtNagekata.Rows.Count > 0 Then
                dtSokuhou.Rows(i).Item("投方") = dtNagekata.Rows(0).Item("投方").ToString
            End If
            ' English team name and player name. A failure in the team lookup is swallowed,
            ' and the name step still runs.
            If ENGLISH Then
                Try
                    Using dao As New Dao_TEAM
                        dtTEAM = dao.FillByTeamNM(dtSokuhou.Rows(i).Item("チーム名").ToString)
                        If dtTEAM Is Nothing OrElse dtTEAM.Rows.Count = 0 Then
                            dtSokuhou.Rows(i).Item("チーム名") = ""
                        Else
                            If Not String.IsNullOrEmpty(dtTEAM.Rows(0).Item("チーム名英語表記").ToString) Then
                                dtSokuhou.Rows(i).Item("チーム名") = dtTEAM.Rows(0).Item("チーム名英語表記").ToString
                            Else
                                dtSokuhou.Rows(i).Item("チーム名") = ""
                            End If
                        End If
                    End Using
                Catch ex As Exception
                End Try
                ' The player-name lookup runs outside the Try, so its failure ends the method; no
                ' match blanks 氏名.
                dtPitcher = GetSensyu6gou(Integer.Parse(dtSokuhou.Rows(i).Item("チーム番号").ToString), dtSokuhou.Rows(i).Item("背番号").ToString)
                If Not dtPitcher Is Nothing AndAlso dtPitcher.Rows.Count <> 0 Then
                    dtSokuhou.Rows(i).Item("氏名") = dtPitcher.Rows(0).Item("FirstName").ToString & " " & dtPitcher.Rows(0).Item("LastName").ToString
                Else
                    dtSokuhou.Rows(i).Item("氏名") = ""
                End If
            End If
            ' Same per-game side prefix as 記録６号. 大会名 here is the query's own value, not
            ' Taikaimei.
            For ii As Integer = 0 To gameDt.Rows.Count - 1
                If gameDt.Rows(ii).Item("試合番号").ToString = dtSokuhou.Rows(i).Item("試合番号").ToString Then
                    If gameDt.Rows(ii).Item("先攻チーム番号").ToString = dtSokuhou.Rows(i).Item("チーム番号").ToString Then
                        dtSokuhou.Rows(i).Item("大会名") = "0" & dtSokuhou.Rows(i).Item("大会名").ToString
                    Else
                        dtSokuhou.Rows(i).Item("大会名") = "1" & dtSokuhou.Rows(i).Item("大会名").ToString
                    End If
                End If
            Next
        Next
        ' Pitcher rows are merged unsorted, in query order.
        dsR001.dtSBR011.Merge(dtSokuhou)
        crR0111SUB.SetDataSource(dsR001)

        ' The main report's dtSBR0103 gets the 記録５号 rows sorted by 試合番号.
        dvSort = dtSokuhou.DefaultView
        ' Sorted by 試合番号 for the main report, from the same pitcher rows that were merged unsorted
        ' above.
        dvSort.Sort = "試合番号"
        dsR001.dtSBR0103.Merge(dvSort.ToTable)
        crR0103.SetDataSource(dsR001)

        ' The whole set prints landscape.
        crR0101SUB.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        crR0131SUB.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        crR0111SUB.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
        crR0103.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape

        '帳票出力
        prvR010 = New NCCommonLib.AbsReportPreview
        With prvR010
            .Text = "記録４号（投打情報）"
            ' Only crR0103 is previewed. The sub-report objects share dsListWork.
            ._cr = crR0103
            ._pdfFileName = "記録４号（投打情報）"
            printing = True
            .ShowDialog()
        End With

        prvR010.Dispose()
        crR0103.Dispose()
        crR0101SUB.Dispose()
        crR0131SUB.Dispose()
        crR0111SUB.Dispose()

        ' True once the preview closes; the two early exits return False.
        Return True

    End Function

    ''' <summary>
    ''' Despite the parameter name, this takes the selected-games table and passes it to the
    ''' 記録６号 query.
    ''' </summary>
    Friend Function GetKiroku6gou(ByVal teamNo As DataTable) As DataTable
        ' The DAO receives the whole selection table.
        Using dao As New Dao_report
            Return dao.GetKiroku6gou_4gou(teamNo)
        End Using
    End Function

    ''' <summary>
    ''' Looks up a player by team number and uniform number. The callers read 選手名, or FirstName
    ''' and LastName, from row 0.
    ''' </summary>
    Friend Function GetSensyu6gou(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        ' backNo is passed as text, so a uniform number such as "07" is sent as typed.
        Using dao As New Dao_SENSHU
            Return dao.FillByTeamNo_BackNo(teamNo, backNo, "")
        End Using
    End Function

    ''' <summary>
    ''' teamNo is passed ByRef, so the DAO call can change the caller's variable.
    ''' </summary>
    Friend Function GetGame_CountByTeam_AND_Personal6gou(ByRef teamNo As Integer, ByVal backNO As String, ByVal kbn As Integer) As DataTable
        Using dao As New Dao_report
            Return dao.GetGameCountByTeam_AND_Personal(teamNo, backNO, kbn)
        End Using
    End Function

    ''' <summary>
    ''' All position rows for the player are returned. The callers join them with spaces.
    ''' </summary>
    Friend Function getPosition6gou(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            Return dao.get_position(teamNo, backNo, 0)
        End Using
    End Function

    ''' <summary>
    ''' The third argument 1 is the variant whose result the callers read 打方 from.
    ''' </summary>
    Private Function GetUchikata6gou(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            Return dao.get_Uchikata_Nagekata(teamNo, backNo, 1, 0)
        End Using
    End Function

    ''' <summary>
    ''' Takes the selected-games table ByRef and passes it to the 記録５号 query.
    ''' </summary>
    Friend Function GetKirokuNo5Data(ByRef teamNo As DataTable) As DataTable
        Using dao As New Dao_report
            Return dao.GetKiroku5gou_4gou(teamNo)
        End Using
    End Function

    ''' <summary>
    ''' The third argument 2 is the variant whose result the callers read 投方 from.
    ''' </summary>
    Private Function GetNagekata(ByVal teamNo As Integer, ByVal backNo As String) As DataTable
        Using dao As New Dao_SENSHU_SEISEKI
            Return dao.get_Uchikata_Nagekata(teamNo, backNo, 2, 0)
        End Using
    End Function

#Region " IDisposable Members "

    ''' <summary>
    ''' Records that Dispose ran. The class releases nothing else here.
    ''' </summary>
    Private disposedValue As Boolean = False        ' To detect redundant calls

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        ' Set on each call; repeated calls change nothing else, and neither private field is
        ' released here.
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Standard dispose pattern. SuppressFinalize has no finalizer to skip in this class.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

#End Region

End Class
