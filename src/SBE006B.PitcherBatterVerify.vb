' Checks that the batting, fielding and pitching totals entered for the two teams of one game
' agree with each other and with the game's scoreboard, and reloads those totals into the summary
' grids. The grids are read by fixed row and column: row 2 holds the team batting first (先攻) and
' row 3 the team batting second (後攻). spd01 holds batting and fielding totals, and spd02 holds
' pitching totals, with its columns shifted one place to the right of spd01's.
' PitcherAndBatterVerify reads the cells that btn06btn12_Click fills through the mapping
' providers. It reports problems through ByRef message arguments and an integer result code. The
' remaining handlers manage function keys, tab switching with confirmation, and column colouring
' of the spd03 entry grid.
Imports NC.Fx.Windows.Forms
Imports NCCommonLib

''' <summary>
''' 記録外データ入力フォーム
''' </summary>
''' <remarks></remarks>
Partial Public Class SBE006B
    Inherits NCCommonLib.AbsInputForm

#Region " グローバル変数"

#End Region

#Region " ボールチェックロジック"

    ''' <summary>
    ''' 投手と打者記録チェック
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function PitcherAndBatterVerify(ByRef msgId As String, ByRef msg As String, ByRef row As Integer, ByRef col As Integer _
                                                , ByRef warningMsgId As String, ByRef warningMsg As String) As Integer

        ' Runs every consistency check and appends each failure's text to msg or warningMsg, which
        ' are passed ByRef, so earlier text is kept. Returns 0 when nothing is found and 2 once
        ' any error is found. It returns 6 only for the no-decision warning when no error is set,
        ' so an error always outranks the warning.
        Dim resultFlg = 0 ' 0: エラーなし、2: エラーあり、6:警告　あり、9: 警告　キャンセル
        Dim setuX As Integer
        Dim setuY As Integer

        ' Redraw is switched off for the two entry grids while checking and switched back on
        ' before both return paths.
        Me.spd03.AutoRedraw = False
        Me.spd04.AutoRedraw = False

        Dim dtSPit As New DataTable
        Dim dtKPit As New DataTable
        Dim dtSBat As New DataTable
        Dim dtKBat As New DataTable
        Dim dtGameUnfo As New DataTable

        'タイブレーカー設定
        Dim tieb = 0

        ' The last argument selects the record kind, 2 for pitchers and 1 for batters, and
        ' _TeamNoS and _TeamNoK select the first- and second-batting teams.
        Using accessor As New SBE006BService

            '投手・打者記録と試合情報を取得
            dtSPit = accessor.GetPlayerRecord(_GameNo, _TeamNoS, 2)
            dtKPit = accessor.GetPlayerRecord(_GameNo, _TeamNoK, 2)
            dtSBat = accessor.GetPlayerRecord(_GameNo, _TeamNoS, 1)
            dtKBat = accessor.GetPlayerRecord(_GameNo, _TeamNoK, 1)
            dtGameUnfo = accessor.GetGameUnfoData(_GameNo)

        End Using

        ' In process mode "0" all four record tables must have rows before any other check runs.
        If AppSettings.Instance.ProcessMode = "0" Then

            ' Collects the names of the empty tables as a comma-separated list. For example, if
            ' the first team's pitchers and the second team's batters are missing, this gives
            ' "(先攻)投手記録,(後攻)打者記録".
            Dim strError As String = String.Empty

            If dtSPit Is Nothing OrElse dtSPit.Rows.Count = 0 Then
                strError = "(先攻)投手記録"
            End If

            If dtKPit Is Nothing OrElse dtKPit.Rows.Count = 0 Then
                If Not String.IsNullOrEmpty(strError) Then
                    strError = strError & ","
                End If
                strError = strError & "(後攻)投手記録"
            End If

            If dtSBat Is Nothing OrElse dtSBat.Rows.Count = 0 Then
                If Not String.IsNullOrEmpty(strError) Then
                    strError = strError & ","
                End If
                strError = strError & "(先攻)打者記録"
            End If

            If dtKBat Is Nothing OrElse dtKBat.Rows.Count = 0 Then
                If Not String.IsNullOrEmpty(strError) Then
                    strError = strError & ","
                End If
                strError = strError & "(後攻)打者記録"
            End If

            If Not String.IsNullOrEmpty(strError) Then
                ' The list is appended without a line break, and the early return skips every
                ' later check, including the scoreboard comparison.
                msgId = "E0052"
                msg = msg & strError
                Me.spd03.AutoRedraw = True
                Me.spd04.AutoRedraw = True
                Return 2
            End If
        End If

        ' Working totals that are reused by both teams' blocks below and are reassigned before
        ' each comparison.
        Dim setannkei As Integer
        Dim sokanssuukei As Integer
        Dim soasistkei As Integer
        Dim skassuu As Integer
        Dim bankei As Integer
        Dim bunsatukei As Integer
        Dim tiebskassuu As Integer
        Dim tiebseisanken As Integer
        Dim tiebskassuu2 As Integer
        Dim tiebseisanken2 As Integer
        Dim kottorikei As Integer

        If AppSettings.Instance.ProcessMode = "0" Then

            setannkei = 0
            sokanssuukei = 0
            soasistkei = 0
            bankei = 0
            skassuu = 0
            bunsatukei = 0

            ' Putout check for the first-batting team: spd01 row 2 column 1 must equal that team's
            ' whole innings pitched times three plus its extra outs (spd02 row 2 columns 1 and 2).
            If dtSPit IsNot Nothing AndAlso dtSPit.Rows.Count > 0 AndAlso dtSBat IsNot Nothing AndAlso dtSBat.Rows.Count > 0 Then

                setannkei = Integer.Parse(spd01.Cells(2, 1).Value.ToString())

                sokanssuukei = Integer.Parse(spd02.Cells(2, 1).Value.ToString())
                soasistkei = Integer.Parse(spd02.Cells(2, 2).Value.ToString())

                ' For example, 7 innings plus 2 outs requires 7 * 3 + 2 = 23 putouts.
                If setannkei <> sokanssuukei * 3 + soasistkei Then

                    ' Each message is added only if msg does not already contain it, so repeated
                    ' failures, or repeated calls with the same msg, do not duplicate the text.
                    If msg.IndexOf("先攻チーム: 刺殺数 =  投球回数(回) * 3 + 投球回数(n) として下さい。") < 0 Then
                        msgId = "E9101"
                        msg &= "先攻チーム: 刺殺数 =  投球回数(回) * 3 + 投球回数(n) として下さい。" & vbCrLf
                        resultFlg = 2
                    End If

                End If

                ' The plate-appearance check needs the game's tiebreaker inning from the game
                ' information row, and the opposing team's batting records.
                If dtGameUnfo IsNot Nothing AndAlso dtGameUnfo.Rows.Count > 0 AndAlso dtKBat IsNot Nothing AndAlso dtKBat.Rows.Count > 0 Then

                    ' Row 2 columns 2, 13 and 5 are taken as plate appearances, left on base and
                    ' runs. The putouts come from the opponent's row 3 column 1, and kottorikei
                    ' starts as the opponent's whole innings pitched.
                    bankei = Integer.Parse(spd01.Cells(2, 2).Value.ToString())
                    bunsatukei = Integer.Parse(spd01.Cells(2, 13).Value.ToString())
                    skassuu = Integer.Parse(spd01.Cells(2, 5).Value.ToString())

                    setannkei = Integer.Parse(spd01.Cells(3, 1).Value.ToString())
                    kottorikei = Integer.Parse(spd02.Cells(3, 1).Value.ToString())

                    ' tieb is the inning in which the tiebreaker starts. Integer.Parse throws if
                    ' the column is empty or not numeric.
                    tieb = Integer.Parse(dtGameUnfo.Rows(0)("試合タイブレーカー").ToString())

                    ' A non-zero partial-inning cell counts as one more inning started. Otherwise,
                    ' when either team reached tieb whole innings, the larger of the two teams'
                    ' innings is used. For example, 9 and 10 innings with tieb 10 gives 10.
                    If spd02.Cells(3, 2) IsNot Nothing Then
                        If spd02.Cells(3, 2).Value.ToString() <> "0" Then
                            kottorikei = kottorikei + 1
                        ElseIf Integer.Parse(spd02.Cells(3, 1).Value.ToString()) >= tieb _
                                Or Integer.Parse(spd02.Cells(2, 1).Value.ToString()) >= tieb Then

                            '先攻と後攻の投球回の比較をする。
                            If Integer.Parse(spd02.Cells(3, 1).Value.ToString()) > Integer.Parse(spd02.Cells(2, 1).Value.ToString()) Then
                                '後攻が多く投げていた場合(最終回で逆転)
                                kottorikei = Integer.Parse(spd02.Cells(3, 1).Value.ToString())
                            Else
                                '限定回より多く投げていた場合（先攻が限定回よりも投げていた場合）
                                kottorikei = Integer.Parse(spd02.Cells(2, 1).Value.ToString())
                            End If

                        End If
                    End If

                    ' Before the tiebreaker inning, plate appearances must equal left on base plus
                    ' runs plus the opponent's putouts.
                    If kottorikei < tieb Then

                        If bankei <> bunsatukei + skassuu + setannkei Then
                            If msg.IndexOf("先攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 として下さい。") < 0 Then
                                msgId = "E9101"
                                msg &= "先攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 として下さい。" & vbCrLf
                                resultFlg = 2
                            End If
                        End If
                    Else
                        ' From the tiebreaker on, the expected total is reduced by kottorikei -
                        ' tieb + 1, which is one for each inning from tieb through kottorikei. For
                        ' example, a sum of 50 with tieb 10 and kottorikei 11 requires 48 plate
                        ' appearances.
                        If bankei <> bunsatukei + skassuu + setannkei - kottorikei + tieb - 1 Then
                            If msg.IndexOf("先攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 - ＴＢ走者数 として下さい。") < 0 Then
                                msgId = "E9101"
                                msg &= "先攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 - ＴＢ走者数 として下さい。" & vbCrLf & "タイブレーカーの回も確認して下さい。" & vbCrLf
                                resultFlg = 2
                            End If
                        End If
                    End If

                End If
            End If

            ' Mirror of the block above for the second-batting team: rows 2 and 3 swap roles in
            ' every cell read.
            If dtKPit IsNot Nothing AndAlso dtKPit.Rows.Count > 0 AndAlso dtKBat IsNot Nothing AndAlso dtKBat.Rows.Count > 0 Then


                ' Row 3 putouts are checked against the second-batting team's own pitching innings
                ' (spd02 row 3).
                setannkei = Integer.Parse(spd01.Cells(3, 1).Value.ToString())

                sokanssuukei = Integer.Parse(spd02.Cells(3, 1).Value.ToString())
                soasistkei = Integer.Parse(spd02.Cells(3, 2).Value.ToString())

                If setannkei <> sokanssuukei * 3 + soasistkei Then
                    If msg.IndexOf("後攻チーム: 刺殺数 =  投球回数(回) * 3 + 投球回数(n) として下さい。") < 0 Then
                        msgId = "E9101"
                        msg &= "後攻チーム: 刺殺数 =  投球回数(回) * 3 + 投球回数(n) として下さい。" & vbCrLf
                        resultFlg = 2
                    End If
                End If


                If dtGameUnfo IsNot Nothing AndAlso dtGameUnfo.Rows.Count > 0 AndAlso dtSBat IsNot Nothing AndAlso dtSBat.Rows.Count > 0 Then


                    bankei = Integer.Parse(spd01.Cells(3, 2).Value.ToString())
                    bunsatukei = Integer.Parse(spd01.Cells(3, 13).Value.ToString())

                    skassuu = Integer.Parse(spd01.Cells(3, 5).Value.ToString())
                    setannkei = Integer.Parse(spd01.Cells(2, 1).Value.ToString())
                    ' The innings here come from the first-batting team's pitching (spd02 row 2),
                    ' because that team was fielding while the second team batted.
                    kottorikei = Integer.Parse(spd02.Cells(2, 1).Value.ToString())

                    tieb = Integer.Parse(dtGameUnfo.Rows(0)("試合タイブレーカー").ToString())

                    ' Same inning adjustment as above, except that the partial-inning test reads
                    ' spd02 row 2.
                    If spd02.Cells(2, 2) IsNot Nothing Then
                        If spd02.Cells(2, 2).Value.ToString() <> "0" Then

                            kottorikei = kottorikei + 1
                        ElseIf Integer.Parse(spd02.Cells(3, 1).Value.ToString()) >= tieb _
                                Or Integer.Parse(spd02.Cells(2, 1).Value.ToString()) >= tieb Then

                            '先攻と後攻の投球回の比較をする。
                            If Integer.Parse(spd02.Cells(3, 1).Value.ToString()) > Integer.Parse(spd02.Cells(2, 1).Value.ToString()) Then
                                '後攻が多く投げていた場合(最終回で逆転)
                                kottorikei = Integer.Parse(spd02.Cells(3, 1).Value.ToString())
                            Else
                                '限定回より多く投げていた場合（先攻が限定回よりも投げていた場合）
                                kottorikei = Integer.Parse(spd02.Cells(2, 1).Value.ToString())
                            End If

                        End If
                    End If

                    If kottorikei < tieb Then

                        If bankei <> bunsatukei + skassuu + setannkei Then
                            If msg.IndexOf("後攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 として下さい。") < 0 Then
                                msgId = "E9101"
                                msg &= "後攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 として下さい。" & vbCrLf
                                resultFlg = 2
                            End If
                        End If
                    Else
                        If bankei <> bunsatukei + skassuu + setannkei - kottorikei + tieb - 1 Then
                            If msg.IndexOf("後攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 - ＴＢ走者数 として下さい。") < 0 Then
                                msgId = "E9101"
                                msg &= "後攻チーム: 打席数 = 残塁 ＋ 得点 + (相手チーム)刺殺 - ＴＢ走者数 として下さい。" & vbCrLf & "タイブレーカーの回も確認して下さい。" & vbCrLf
                                resultFlg = 2
                            End If
                        End If
                    End If

                End If
            End If

            '打者に不一致がある。
            If dtSBat IsNot Nothing AndAlso dtSBat.Rows.Count > 0 _
                AndAlso dtKPit IsNot Nothing AndAlso dtKPit.Rows.Count > 0 Then

                ' Compares column by column from column 2 up to the second-to-last spd01 column.
                ' Each spd01 column c is paired with spd02 column c + 1 of the opposing team's
                ' row, because spd02 uses one more column for innings.
                setuX = 2

                For setuY = setuX To spd01.Columns.Count - 2
                    '先攻打者の合計と後攻投手の合計が異なる場合
                    If spd01.Cells(2, setuY).Value.ToString() <> spd02.Cells(3, setuY + 1).Value.ToString() Then
                        ' Every mismatching cell pair is marked on both grids, but the summary
                        ' message is added only once.
                        spd01.SetError(2, setuY, "E9101", False)
                        spd02.SetError(3, setuY + 1, "E9101", False)
                        If msg.IndexOf("先攻チームの打撃・守備記録の合計と、後攻チームの投手記録の合計で合わない項目があります。") < 0 Then
                            msgId = "E9101"
                            msg &= "先攻チームの打撃・守備記録の合計と、後攻チームの投手記録の合計で合わない項目があります。" & vbCrLf
                            resultFlg = 2
                        End If
                    End If
                Next

            End If

            '投手に不一致がある。
            If dtSPit IsNot Nothing AndAlso dtSPit.Rows.Count > 0 _
                AndAlso dtKBat IsNot Nothing AndAlso dtKBat.Rows.Count > 0 Then

                setuX = 2

                ' Same column-by-column comparison, with the second team's batting (spd01 row 3)
                ' against the first team's pitching (spd02 row 2).
                For setuY = setuX To spd01.Columns.Count - 2
                    '後攻打者の合計と先攻投手の合計が異なる場合
                    If spd01.Cells(3, setuY).Value.ToString() <> spd02.Cells(2, setuY + 1).Value.ToString() Then
                        spd01.SetError(3, setuY, "E9101", False)
                        spd02.SetError(2, setuY + 1, "E9101", False)
                        If msg.IndexOf("先攻チームの投手記録の合計と、後攻チームの打撃・守備記録の合計で合わない項目があります。") < 0 Then
                            msgId = "E9101"
                            msg &= "先攻チームの投手記録の合計と、後攻チームの打撃・守備記録の合計で合わない項目があります。" & vbCrLf
                            resultFlg = 2
                        End If
                    End If
                Next

            End If

            '先攻投手と後攻投手の勝敗チェック
            If dtSPit IsNot Nothing AndAlso dtSPit.Rows.Count > 0 _
                AndAlso dtKPit IsNot Nothing AndAlso dtKPit.Rows.Count > 0 Then

                tiebskassuu = 0
                tiebseisanken = 0

                ' Sums two columns over each team's pitcher rows. The checks below treat the 三塁打
                ' total as the team's win count and the 二塁打 total as its loss count, since the
                ' winning side must have 1 in the first and the losing side 1 in the second.
                For Each dtrow As DataRow In dtSPit.Rows()
                    tiebskassuu = tiebskassuu + Integer.Parse(dtrow("三塁打").ToString())
                    tiebseisanken = tiebseisanken + Integer.Parse(dtrow("二塁打").ToString())
                Next

                tiebskassuu2 = 0
                tiebseisanken2 = 0

                For Each dtrow2 As DataRow In dtKPit.Rows()
                    tiebskassuu2 = tiebskassuu2 + Integer.Parse(dtrow2("三塁打").ToString())
                    tiebseisanken2 = tiebseisanken2 + Integer.Parse(dtrow2("二塁打").ToString())
                Next

                ' Both teams showing one win is rejected, and so is both showing one loss in the
                ' next check.
                If tiebskassuu = 1 AndAlso tiebskassuu2 = 1 Then
                    If msg.IndexOf("先攻チーム、後攻チームに同じ勝敗が設定されています。") < 0 Then
                        msgId = "E9101"
                        msg &= "先攻チーム、後攻チームに同じ勝敗が設定されています。" & vbCrLf
                        resultFlg = 2
                    End If
                End If


                '両チームに同じ勝敗が設定されている場合はNGとする
                If tiebseisanken = 1 AndAlso tiebseisanken2 = 1 Then
                    If msg.IndexOf("先攻チーム、後攻チームに同じ勝敗が設定されています。") < 0 Then
                        msgId = "E9101"
                        msg &= "先攻チーム、後攻チームに同じ勝敗が設定されています。" & vbCrLf
                        resultFlg = 2
                    End If
                End If

                '勝利投手と敗戦投手が未入力はワーニング
                If tiebskassuu = 0 AndAlso tiebseisanken = 0 AndAlso tiebskassuu2 = 0 AndAlso tiebseisanken2 = 0 Then
                    If warningMsg.IndexOf("引き分けです。") < 0 Then
                        warningMsgId = "Q0016"
                        warningMsg &= "勝利投手、敗戦投手がどちらも指定されていません。" & vbCrLf
                        If resultFlg <> 2 Then
                            resultFlg = 6
                        End If
                    End If
                End If

                ' When any decision is recorded, the team with more runs (spd01 column 5) must
                ' hold exactly one win and the other team exactly one loss.
                If Not spd01.Cells(2, 5) Is Nothing AndAlso _
                 Not spd01.Cells(3, 5) Is Nothing Then
                    '勝敗チェック
                    If tiebskassuu <> 0 OrElse tiebseisanken <> 0 _
                    OrElse tiebskassuu2 <> 0 OrElse tiebseisanken2 <> 0 Then
                        ' For example, 3 to 2 means the first-batting team won, so it needs a win
                        ' total of 1 and the opponent a loss total of 1.
                        If Integer.Parse(spd01.Cells(2, 5).Value.ToString()) > _
                        Integer.Parse(spd01.Cells(3, 5).Value.ToString()) Then
                            If tiebskassuu <> 1 OrElse tiebseisanken2 <> 1 Then
                                msgId = "E9101"
                                msg &= "投手の勝敗が不正です。先攻のチームが勝利チームです。" & vbCrLf
                                resultFlg = 2
                            End If
                        Else
                            ' A tie in runs also falls into this branch and is treated as a win
                            ' for the second-batting team. This message has no IndexOf guard.
                            If tiebseisanken <> 1 OrElse tiebskassuu2 <> 1 Then
                                msgId = "E9101"
                                msg &= "投手の勝敗が不正です。後攻のチームが勝利チームです。" & vbCrLf
                                resultFlg = 2
                            End If
                        End If
                    End If
                End If
            End If

        End If
        ' Scoreboard totals stay 0 when there is no game information row, so any non-zero batting
        ' run total then fails the check.
        Dim gokeitenS As Integer = 0
        Dim gokeitenK As Integer = 0
        Dim totenS As Integer

        If dtGameUnfo IsNot Nothing AndAlso dtGameUnfo.Rows.Count > 0 Then
            gokeitenS = Integer.Parse(dtGameUnfo.Rows(0)("先合計").ToString())
            gokeitenK = Integer.Parse(dtGameUnfo.Rows(0)("後合計").ToString())
        End If

        '得点表の合計と打者記録の得点を照合する
        If AppSettings.Instance.ProcessMode = "0" Then

            ' In mode "0", the first team's batting runs (spd01 row 2 column 5) must equal the
            ' scoreboard total 先合計.
            If dtSBat IsNot Nothing AndAlso dtSBat.Rows.Count > 0 Then

                totenS = Integer.Parse(spd01.Cells(2, 5).Value.ToString())


                If gokeitenS <> totenS Then
                    If msg.IndexOf("先攻チーム: 得点が得点表と合いません。") < 0 Then
                        msgId = "E9101"
                        msg &= "先攻チーム: 得点が得点表と合いません。" & vbCrLf

                        resultFlg = 2

                    End If
                End If

            End If

        Else

            ' In other modes the check runs only when the configured MyTeam matches the
            ' first-batting team's number as a string.
            If AppSettings.Instance.MyTeam = Me._TeamNoS.ToString Then

                If dtSBat IsNot Nothing AndAlso dtSBat.Rows.Count > 0 Then

                    totenS = Integer.Parse(spd01.Cells(2, 5).Value.ToString())

                    If gokeitenS <> totenS Then
                        If msg.IndexOf("先攻チーム: 得点が得点表と合いません。") < 0 Then
                            msgId = "E9101"
                            msg &= "先攻チーム: 得点が得点表と合いません。" & vbCrLf

                            resultFlg = 2

                        End If
                    End If
                End If

            End If

        End If

        Dim totenK As Integer

        '得点表の合計と打者記録の得点を照合する
        If AppSettings.Instance.ProcessMode = "0" Then

            If dtKBat IsNot Nothing AndAlso dtKBat.Rows.Count > 0 Then

                totenK = Integer.Parse(spd01.Cells(3, 5).Value.ToString())


                If gokeitenK <> totenK Then
                    If msg.IndexOf("後攻チーム: 得点が得点表と合いません。") < 0 Then
                        msgId = "E9101"
                        msg &= "後攻チーム: 得点が得点表と合いません。" & vbCrLf

                        resultFlg = 2

                    End If
                End If

            End If

        Else

            ' Same own-team rule for the second-batting team, compared against 後合計.
            If AppSettings.Instance.MyTeam = Me._TeamNoK.ToString Then

                If dtKBat IsNot Nothing AndAlso dtKBat.Rows.Count > 0 Then

                    totenK = Integer.Parse(spd01.Cells(3, 5).Value.ToString())


                    If gokeitenK <> totenK Then
                        If msg.IndexOf("後攻チーム: 得点が得点表と合いません。") < 0 Then
                            msgId = "E9101"
                            msg &= "後攻チーム: 得点が得点表と合いません。" & vbCrLf

                            resultFlg = 2

                        End If
                    End If

                End If

            End If

        End If

        ' Restores redraw, and resultFlg carries the most severe result found.
        Me.spd03.AutoRedraw = True
        Me.spd04.AutoRedraw = True
        Return resultFlg

    End Function

    ''' <summary>
    ''' [F7]or[F12]押下時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn06btn12_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn06.Click, btn12.Click

        'エラー表示をクリア
        spd01.ClearError()
        ' Clears the error marks left by earlier checks, then reloads the batting and pitching
        ' totals for both teams and labels rows 2 and 3 with the two team names, giving
        ' PitcherAndBatterVerify fresh cells to read.
        spd02.ClearError()

        'Focus移動
        Me.spd01.Focus()

        'Focus移動
        Me.spd02.Focus()

        '記録外データチーム名称情報
        Dim dtTeam As New DataTable

        ' Each lookup opens and disposes its own service instance.
        Using accessor As New SBE006BService
            '記録外データチーム名称情報を取得する
            dtTeam = accessor.GetGameInfoList(Me._GameNo)
        End Using

        '打者記録合計情報
        Dim dtBatterKei As New DataTable

        Using accessor As New SBE006BService
            '打者記録合計情報を取得する
            dtBatterKei = accessor.GetPlayerRecordGokei(Me._GameNo, 1, Me._TeamNoS, Me._TeamNoK)
        End Using

        '打者記録合計をセット
        spd01.MappingProvider("BATTER_REC_KEI").Import(dtBatterKei)
        ' Needs at least one row in dtTeam. チーム名 labels row 2 (first-batting team) and チーム名2
        ' labels row 3, matching the row convention used by the checks.
        spd01.Cells(2, 0).Value = dtTeam.Rows(0)("チーム名").ToString()
        spd01.Cells(3, 0).Value = dtTeam.Rows(0)("チーム名2").ToString()

        '投手記録合計情報
        Dim dtPitcherKei As New DataTable

        Using accessor As New SBE006BService
            '投手記録合計情報を取得する
            dtPitcherKei = accessor.GetPlayerRecordGokei(Me._GameNo, 2, Me._TeamNoS, Me._TeamNoK)
        End Using

        '投手記録合計をセット
        spd02.MappingProvider("PITCHER_REC_KEI").Import(dtPitcherKei)
        ' The pitching grid gets the same labels, so rows 2 and 3 mean the same team on both
        ' grids.
        spd02.Cells(2, 0).Value = dtTeam.Rows(0)("チーム名").ToString()
        spd02.Cells(3, 0).Value = dtTeam.Rows(0)("チーム名2").ToString()

        ' Returns the form's body navigation to its first record after reloading.
        Me.Bodys.MoveFirst()

    End Sub

#End Region

#Region " ファンクションキーロジック"

    ''' <summary>
    ''' [F9]データクリア処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        '実装不要

    End Sub

    ''' <summary>
    ''' [F10]終了処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' キーイベントハンドラ
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SBE006B_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        ' The F3, F4 and F5 buttons depend on the selected tab, so one key handler serves both
        ' tabs. btnBack and btnDelete are passed in the same slots for every tab.
        Dim f3btn As FxButton
        Dim f4btn As FxButton
        Dim f5btn As FxButton

        ' Tab 0 uses btn03, btn01 and btn02, and tab 1 uses btn09, btn07 and btn08. Any other
        ' index leaves all three Nothing.
        If tab01.SelectedIndex = 0 Then

            f3btn = btn03
            f4btn = btn01
            f5btn = btn02

        ElseIf tab01.SelectedIndex = 1 Then

            f3btn = btn09
            f4btn = btn07
            f5btn = btn08

        End If
        ' The shared helper receives the key event and the buttons in fixed slots, with Nothing
        ' for keys this form does not use.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, _
        btnBack, Nothing, f4btn, f5btn, f3btn, Nothing, _
        btnDelete, Nothing)


    End Sub

    ''' <summary>
    ''' タブ切り替え時処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub tab01_Selecting(sender As System.Object, e As System.Windows.Forms.TabControlCancelEventArgs) Handles tab01.Selecting

        '画面制御の開始
        Me.spd03.AutoRedraw = False
        ' Redraw is paused while both entry grids are exported and the cursor is reset.
        Me.spd04.AutoRedraw = False

        Dim dtrecBatter As New DataTable

        '打者が入力済みの場合は、切り替えの確認をする。
        dtrecBatter = spd03.MappingProvider("BATTER_REC").ExportDataTable()

        Dim dtrecPitcher As New DataTable

        '投手が入力済みの場合は、切り替えの確認をする。
        dtrecPitcher = spd04.MappingProvider("PITCHER_REC").ExportDataTable()

        '打者のレコードが存在する場合
        If e.TabPageIndex = 1 And (dtrecBatter.Rows.Count <> 0) Then

            ' Moving to tab 1 while batter rows exist, or to tab 0 while pitcher rows exist, asks
            ' for confirmation with Q1021. Cancel sets e.Cancel, so the current tab stays
            ' selected.
            If Me.MessageProvider("Q1021").Show() = System.Windows.Forms.DialogResult.Cancel Then

                e.Cancel = True

            End If

        End If

        '投手のレコードが存在する場合
        If e.TabPageIndex = 0 And (dtrecPitcher.Rows.Count <> 0) Then

            If Me.MessageProvider("Q1021").Show() = System.Windows.Forms.DialogResult.Cancel Then

                e.Cancel = True

            End If

        End If

        '初期位置にカーソルを移動
        spd04.Select(2, 1)

        ' The cursor and focus reset below runs whether or not the switch was cancelled. Focus
        ' ends on btnBack because it is set last.
        btn03.Focus()

        '初期位置にカーソルを移動
        spd03.Select(2, 1)

        btnBack.Focus()

        '画面制御の再開
        Me.spd03.AutoRedraw = True
        Me.spd04.AutoRedraw = True

    End Sub

#End Region

#Region "色設定"
    ''' <summary>
    ''' 色設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub set_spd03_colum_color()

        ' Colours columns COL11 to COL26 in groups from two configured colour names: 11–13 odd,
        ' 14–15 even, 16–19 odd, 20 even, 21 odd, 22–24 even, 25–26 odd.
        With spd03

            ''２色づつの背景色をセット
            .SettingCells("COL11").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            ' Color.FromName takes the configured string as a colour name, so the setting must
            ' hold a name rather than a numeric value.
            .SettingCells("COL12").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL13").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL14").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_even)
            .SettingCells("COL15").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_even)
            .SettingCells("COL16").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL17").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL18").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL19").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL20").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_even)
            .SettingCells("COL23").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_even)
            .SettingCells("COL24").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_even)
            .SettingCells("COL22").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_even)
            .SettingCells("COL21").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL25").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)
            .SettingCells("COL26").BackColor = Color.FromName(AppSettings.Instance.spd03ColumnBackColor_odd)

        End With
    End Sub
#End Region

End Class
