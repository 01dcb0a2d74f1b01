' Service layer for the real-time score screen, between the form and the data access objects. Each
' data method creates a fresh DAO, makes exactly one call, and disposes the DAO before returning,
' so no connection or query state is kept between calls and the methods can be called in any
' order. PrintReport is the heavier path. It loads a batter list and a pitcher list for each of
' the two team numbers and adds a combined batting average or ERA column to each by matching shirt
' numbers against tournament totals. It then either opens a landscape report preview or asks for a
' file name and hands everything to BorderOutExcel. BorderOutExcel lays out both teams' tables
' with a running row counter, using BORDER_LINE_TATE for the vertical rules.
Imports NC.Fx.Utilities.Message
Imports SoftBallScore.Dao_REALTIME
Imports NCCommonLib
''' <summary>
''' Implements IDisposable so callers can wrap the service in Using; all database work is done
''' through short-lived DAO instances inside each method, not through fields of this class.
''' </summary>
Public Class SBE020Service
  Implements IDisposable
    Private MessageProvider As New MessageProvider()
    ''' <summary>
    ''' オブジェクトが破棄された場合 trueが設定されます。
    ''' </summary>
    ''' <remarks></remarks>
    Private disposedValue As Boolean = False  ' 重複する呼び出しを検出するには

    ''' <summary>
    ''' Returns the match data for GAME_NO joined with team data. The Return inside Using still
    ''' disposes the DAO before the caller receives the table, so the DataTable must not depend on a
    ''' live DAO afterwards.
    ''' </summary>
    Friend Function Get_GameInfo(ByVal GAME_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_SHIAI_JYOHO
            Return dao.FillByGameNoJoinTeam(GAME_NO)
        End Using
    End Function
    ''' <summary>
    ''' Takes no key and returns whatever FillAll_Tourokujyokyo yields from the tournament DAO. It
    ''' uses Dao_TAIKAIMEI rather than the real-time DAO the other methods use.
    ''' </summary>
    Friend Function GetTourokujyo() As DataTable
        Using dao As New SoftBallScore.Dao_TAIKAIMEI
            Return dao.FillAll_Tourokujyokyo()
        End Using
    End Function
    ''' <summary>
    ''' First of two GetRecord overloads. The numeric TYPE and the POSI string are passed to the
    ''' DAO's GetRecord unchanged; no filtering or validation happens here.
    ''' </summary>
    Friend Function GetRecord(ByVal TYPE As Integer, ByVal POSI As String) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetRecord(TYPE, POSI)
        End Using
    End Function
    ''' <summary>
    ''' Passes GAME_NO to the DAO's GetFBatterInfo. GetPBatterInfo below takes the same key but runs
    ''' in its own DAO instance, so the two reads are separate calls.
    ''' </summary>
    Friend Function GetFBatterInfo(ByVal GAME_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetFBatterInfo(GAME_NO)
        End Using
    End Function
    ''' <summary>
    ''' Same shape as GetFBatterInfo; the only difference is the DAO method called, GetPBatterInfo.
    ''' </summary>
    Friend Function GetPBatterInfo(ByVal GAME_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetPBatterInfo(GAME_NO)
        End Using
    End Function
    ''' <summary>
    ''' Second GetRecord overload, selected when only an Integer is passed. Unlike the other
    ''' overload it calls FillAllRealTime, not the DAO's GetRecord, so the argument types decide
    ''' which query runs.
    ''' </summary>
    Friend Function GetRecord(ByVal GAME_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.FillAllRealTime(GAME_NO)
        End Using
    End Function
    ''' <summary>
    ''' Returns the DAO's batter records for the whole match; only GAME_NO is used, so rows for both
    ''' teams come back in one table as far as this layer is concerned.
    ''' </summary>
    Friend Function GetBatterRecord(ByVal GAME_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetBatterRecord(GAME_NO)
        End Using
    End Function

    ''' <summary>
    ''' Pitcher records for one team in one match, keyed by GAME_NO and TEAM_NO and passed straight
    ''' through.
    ''' </summary>
    Friend Function GetPitcherRecord(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetPitcherRecord(GAME_NO, TEAM_NO)
        End Using
    End Function
    ''' <summary>
    ''' Forwards to the DAO method spelled GetBatterReealTime. The service name and the DAO name
    ''' differ in spelling, so a text search for one will not find the other.
    ''' </summary>
    Friend Function GetBatterRealTime(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetBatterReealTime(GAME_NO, TEAM_NO)
        End Using
    End Function
    ''' <summary>
    ''' Returns the DAO's GetNextBatter result for the given match and team; this layer adds no
    ''' ordering or selection of its own.
    ''' </summary>
    Friend Function GetNextBatter(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer) As DataTable
        Using dao As New SoftBallScore.Dao_REALTIME
            Return dao.GetNextBatter(GAME_NO, TEAM_NO)
        End Using
    End Function
    ''' <summary>
    ''' Insert methods take a whole DataTable and hand it to the DAO as is. Nothing here checks its
    ''' columns, so the table's layout has to match what the DAO writes.
    ''' </summary>
    Friend Sub InsBatterRecord(ByVal RecordDT As DataTable)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.InsBatterRecord(RecordDT)
        End Using
    End Sub
    ''' <summary>
    ''' Same pattern as InsBatterRecord for pitcher records: one DAO instance, one insert call, then
    ''' disposal.
    ''' </summary>
    Friend Sub InsPitcherRecord(ByVal RecordDT As DataTable)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.InsPitcherRecord(RecordDT)
        End Using
    End Sub
    ''' <summary>
    ''' Inserts batter rows from BatterDT through the DAO. There is no transaction spanning this and
    ''' the other insert methods, since each opens its own DAO.
    ''' </summary>
    Friend Sub InsBatter(ByVal BatterDT As DataTable)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.InsBatter(BatterDT)
        End Using
    End Sub
    ''' <summary>
    ''' Deletes the batters of one team in one match through the DAO, keyed by both numbers.
    ''' </summary>
    Friend Sub DelTeamBatter(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelTeamBatter(GAME_NO, TEAM_NO)
        End Using
    End Sub
    ''' <summary>
    ''' ROWNO is a String here, while DelBatter below takes an Integer ROW_NUM; each value is passed
    ''' to its DAO method without conversion.
    ''' </summary>
    Friend Sub DelBatterRecord(ByVal GAME_NO As Integer, ByVal ROWNO As String)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelBatterRecord(GAME_NO, ROWNO)
        End Using
    End Sub
    ''' <summary>
    ''' Unlike the key-based deletes, this one passes a DataTable, so the DAO decides which pitcher
    ''' records the rows identify.
    ''' </summary>
    Friend Sub DelPitcherRecord(ByVal RecordDT As DataTable)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelPitcherRecord(RecordDT)
        End Using
    End Sub
    ''' <summary>
    ''' Deletes one batter row identified by match, team and ROW_NUM.
    ''' </summary>
    Friend Sub DelBatter(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer, ByVal ROW_NUM As Integer)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelBatter(GAME_NO, TEAM_NO, ROW_NUM)
        End Using
    End Sub
    ''' <summary>
    ''' Deletes one pitcher identified by match, team and PLAYER_NUM.
    ''' </summary>
    Friend Sub DelPitcher(ByVal GAME_NO As Integer, ByVal TEAM_NO As Integer, ByVal PLAYER_NUM As Integer)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelPitcher(GAME_NO, TEAM_NO, PLAYER_NUM)
        End Using
    End Sub

    ''' <summary>
    ''' Match-wide deletes. DelAllBatter, DelAllPitcher and DelAllRealtime each use their own DAO
    ''' instance, so calling them in a row runs three separate DAO calls that this layer does not
    ''' group.
    ''' </summary>
    Friend Sub DelAllBatter(ByVal GAME_NO As Integer)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelAllBatter(GAME_NO)
        End Using
    End Sub
    ''' <summary>
    ''' Removes all pitcher rows of GAME_NO through the DAO, independent of the batter and real-time
    ''' deletes.
    ''' </summary>
    Friend Sub DelAllPitcher(ByVal GAME_NO As Integer)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelAllPitcher(GAME_NO)
        End Using
    End Sub
    ''' <summary>
    ''' Removes all real-time rows of GAME_NO via the DAO's DelAllRealTime.
    ''' </summary>
    Friend Sub DelAllRealtime(ByVal GAME_NO As Integer)
        Using dao As New SoftBallScore.Dao_REALTIME
            dao.DelAllRealTime(GAME_NO)
        End Using
    End Sub
    ''' <summary>
    ''' Loads two batter lists and two pitcher lists, one pair for each team number, and adds the
    ''' combined average columns. Then it outputs them: FLG "1" shows a report preview, any other
    ''' value goes to Excel. It returns False only when the Excel save dialog is cancelled. Every
    ''' other path returns True, including an Excel export whose error BorderOutExcel catches and
    ''' shows. dtMAIN supplies the header data and is passed unchanged to either output.
    ''' </summary>
    Friend Function PrintReport(ByVal GAME_NO As Integer, ByVal FTEAM_NO As Integer, _
                                ByVal PTEAM_NO As Integer, _
                                ByVal dtMAIN As DataTable, ByVal FLG As String) As Boolean
        '-----------------------------
        Dim dsL As New dsListWork
        ' Declared outside the Using block because they are filled inside it and read after it;
        ' the DAO is disposed before output starts, and the tables keep their rows after that.
        Dim BatterListDT1 As DataTable = Nothing
        Dim PitcherListDT1 As DataTable = Nothing
        Dim BatterListDT2 As DataTable = Nothing
        Dim PitcherListDT2 As DataTable = Nothing
        Dim TempDT As DataTable = Nothing
        '
        Using dao As New SoftBallScore.Dao_REALTIME
            ' Batter list for FTEAM_NO. A Double column 通算打率 is added to the returned table, and
            ' the loop below fills it in for every row.
            BatterListDT1 = dao.GetBatterListData(GAME_NO, FTEAM_NO)
            '初期化
            BatterListDT1.Columns.Add("通算打率", System.Type.GetType("System.Double"))
            '打撃成績の取得
            TempDT = dao.GetBattingAve(GAME_NO, FTEAM_NO)
            If TempDT.Rows.Count >= 0 Then
                ' For each batter, scans the tournament rows for the same 背番号, compared as text.
                ' On a match, 通算打率 is set to (this match's 安打数 + 大会通算安打数) / (this match's 打席数 +
                ' 大会通算打数). Example: 2 of 4 plus 10 of 30 gives 12 / 34 ≈ 0.353. If several
                ' tournament rows share a number, the last one wins.
                For i As Integer = 0 To BatterListDT1.Rows.Count - 1
                    For j As Integer = 0 To TempDT.Rows.Count - 1
                        If BatterListDT1.Rows(i).Item("背番号").ToString = TempDT.Rows(j).Item("背番号").ToString Then
                            Dim iYADASU1 As Integer = 0
                            Dim iYADASU2 As Integer = 0
                            Dim iDASEKI1 As Integer = 0
                            Dim iDASEKI2 As Integer = 0
                            ' These assignments convert the cell text to Integer implicitly, so
                            ' each of the four columns must hold a whole number; empty or
                            ' non-numeric text raises an InvalidCastException out of PrintReport.
                            iYADASU1 = BatterListDT1.Rows(i).Item("安打数").ToString
                            iYADASU2 = TempDT.Rows(j).Item("大会通算安打数").ToString
                            iDASEKI1 = BatterListDT1.Rows(i).Item("打席数").ToString
                            iDASEKI2 = TempDT.Rows(j).Item("大会通算打数").ToString
                            ' VB's / on Integers yields a Double, so the average is not truncated.
                            ' IIf evaluates both branches, but with a zero denominator the Double
                            ' division gives NaN instead of an error, and that result is discarded
                            ' in favour of 0.0.
                            BatterListDT1.Rows(i).Item("通算打率") = IIf(iDASEKI1 + iDASEKI2 = 0, 0.0, (iYADASU1 + iYADASU2) / (iDASEKI1 + iDASEKI2))
                        End If
                    Next
                    ' A batter with no tournament match still holds DBNull in 通算打率, whose text is
                    ' empty. Its average then falls back to this match alone, 安打数 / 打席数 (3 / 4 =
                    ' 0.75). Both sides of And are evaluated, so 打席数 must convert to Integer for
                    ' every row, even already filled ones.
                    If String.IsNullOrEmpty(BatterListDT1.Rows(i).Item("通算打率").ToString) _
                    And (CInt(BatterListDT1.Rows(i).Item("打席数").ToString) <> 0) Then
                        BatterListDT1.Rows(i).Item("通算打率") = CInt(BatterListDT1.Rows(i).Item("安打数").ToString) / CInt(BatterListDT1.Rows(i).Item("打席数").ToString)
                    Else
                        ' Reached for a row already filled by the loop, which is left as is, or
                        ' for an unfilled row with 打席数 0, which gets 0.0 so every row ends with a
                        ' number.
                        If String.IsNullOrEmpty(BatterListDT1.Rows(i).Item("通算打率").ToString) Then
                            BatterListDT1.Rows(i).Item("通算打率") = 0.0
                        End If
                    End If
                Next
            End If
            '3 投手成績の取得
            PitcherListDT1 = dao.GetPitcherListData(GAME_NO, PTEAM_NO, FTEAM_NO)
            '初期化
            PitcherListDT1.Columns.Add("通算防御率", System.Type.GetType("System.Double"))
            '取得
            TempDT.Clear()
            ' TempDT is cleared and then pointed at the pitching totals. The batter list already
            ' holds its computed values, so nothing later reads the cleared batting rows.
            TempDT = dao.GetPitchingAve(GAME_NO, FTEAM_NO)
            If TempDT.Rows.Count >= 0 Then
                For i As Integer = 0 To PitcherListDT1.Rows.Count - 1
                    For j As Integer = 0 To TempDT.Rows.Count - 1
                        ' Same text comparison on 背番号 as the batter block, now against the
                        ' tournament pitching rows.
                        If PitcherListDT1.Rows(i).Item("背番号").ToString = TempDT.Rows(j).Item("背番号").ToString Then
                            Dim iTOU1 As Integer = 0
                            Dim iTOU2 As Integer = 0
                            Dim iJISEKI1 As Integer = 0
                            Dim iJISEKI2 As Integer = 0
                            ' Implicit string-to-Integer conversions again; 投球回, 自責点 and their
                            ' tournament counterparts must hold whole numbers.
                            iTOU1 = PitcherListDT1.Rows(i).Item("投球回").ToString
                            iTOU2 = TempDT.Rows(j).Item("大会通算投球回数").ToString
                            iJISEKI1 = PitcherListDT1.Rows(i).Item("自責点").ToString
                            iJISEKI2 = TempDT.Rows(j).Item("大会通算自責点").ToString
                            ' Combined ERA scaled to 7 innings: earned runs × 7 divided by
                            ' innings. Innings are the 投球回 totals divided by 3, so the code counts
                            ' these values in thirds of an inning. Example: 自責点 1 + 2 = 3 and 投球回
                            ' 21 + 21 = 42 thirds give 14 innings, and 3 × 7 / 14 = 1.5. A zero
                            ' total stores 0.0.
                            PitcherListDT1.Rows(i).Item("通算防御率") = IIf(iTOU1 + iTOU2 = 0, 0.0, (iJISEKI1 + iJISEKI2) * 7 / ((iTOU1 + iTOU2) / 3))
                        End If
                    Next
                    ' A pitcher with no tournament row uses this match's numbers only. Example: 2
                    ' earned runs over 投球回 9 gives 2 × 7 / 3 ≈ 4.667. With 投球回 0 the Else branch
                    ' below stores 0.0.
                    If String.IsNullOrEmpty(PitcherListDT1.Rows(i).Item("通算防御率").ToString) _
                        And (CInt(PitcherListDT1.Rows(i).Item("投球回").ToString) <> 0) Then
                        PitcherListDT1.Rows(i).Item("通算防御率") = (CInt(PitcherListDT1.Rows(i).Item("自責点").ToString) * 7) / (CInt(PitcherListDT1.Rows(i).Item("投球回").ToString) / 3)
                    Else
                        ' Covers the unmatched pitcher who has thrown no outs in this match, so
                        ' the ERA column never stays DBNull.
                        If String.IsNullOrEmpty(PitcherListDT1.Rows(i).Item("通算防御率").ToString) Then
                            PitcherListDT1.Rows(i).Item("通算防御率") = 0.0
                        End If
                    End If
                Next
            End If
            '4 打者一覧の取得
            BatterListDT2 = dao.GetBatterListData(GAME_NO, PTEAM_NO)
            '初期化
            BatterListDT2.Columns.Add("通算打率", System.Type.GetType("System.Double"))
            '打撃成績の取得
            TempDT.Clear()
            ' Tournament batting totals for PTEAM_NO; TempDT was emptied just before, so only this
            ' team's rows are compared.
            TempDT = dao.GetBattingAve(GAME_NO, PTEAM_NO)
            If TempDT.Rows.Count >= 0 Then
                For i As Integer = 0 To BatterListDT2.Rows.Count - 1
                    For j As Integer = 0 To TempDT.Rows.Count - 1
                        ' Text comparison on 背番号, as in the first batter block; a matched row gets
                        ' the combined average, the rest fall back below.
                        If BatterListDT2.Rows(i).Item("背番号").ToString = TempDT.Rows(j).Item("背番号").ToString Then
                            Dim iYADASU1 As Integer = 0
                            Dim iYADASU2 As Integer = 0
                            Dim iDASEKI1 As Integer = 0
                            Dim iDASEKI2 As Integer = 0
                            iYADASU1 = BatterListDT2.Rows(i).Item("安打数").ToString
                            iYADASU2 = TempDT.Rows(j).Item("大会通算安打数").ToString
                            iDASEKI1 = BatterListDT2.Rows(i).Item("打席数").ToString
                            iDASEKI2 = TempDT.Rows(j).Item("大会通算打数").ToString
                            ' Same combined-average formula as the first block; a zero combined
                            ' denominator stores 0.0.
                            BatterListDT2.Rows(i).Item("通算打率") = IIf(iDASEKI1 + iDASEKI2 = 0, 0.0, (iYADASU1 + iYADASU2) / (iDASEKI1 + iDASEKI2))
                        End If
                    Next
                    ' Fallback to this match's figures for batters without a tournament row; again
                    ' both sides of And are evaluated for every row.
                    If String.IsNullOrEmpty(BatterListDT2.Rows(i).Item("通算打率").ToString) _
                        And (CInt(BatterListDT2.Rows(i).Item("打席数").ToString) <> 0) Then
                        BatterListDT2.Rows(i).Item("通算打率") = CInt(BatterListDT2.Rows(i).Item("安打数").ToString) / CInt(BatterListDT2.Rows(i).Item("打席数").ToString)
                    Else
                        If String.IsNullOrEmpty(BatterListDT2.Rows(i).Item("通算打率").ToString) Then
                            BatterListDT2.Rows(i).Item("通算打率") = 0.0
                        End If
                    End If
                Next
            End If
            '投手成績の取得
            PitcherListDT2 = dao.GetPitcherListData(GAME_NO, FTEAM_NO, PTEAM_NO)
            '初期化
            PitcherListDT2.Columns.Add("通算防御率", System.Type.GetType("System.Double"))
            '取得
            TempDT.Clear()
            ' Tournament pitching totals for PTEAM_NO, replacing the batting table that TempDT
            ' held a moment ago.
            TempDT = dao.GetPitchingAve(GAME_NO, PTEAM_NO)
            If TempDT.Rows.Count >= 0 Then
                For i As Integer = 0 To PitcherListDT2.Rows.Count - 1
                    For j As Integer = 0 To TempDT.Rows.Count - 1
                        If PitcherListDT2.Rows(i).Item("背番号").ToString = TempDT.Rows(j).Item("背番号").ToString Then
                            Dim iTOU1 As Integer = 0
                            Dim iTOU2 As Integer = 0
                            Dim iJISEKI1 As Integer = 0
                            Dim iJISEKI2 As Integer = 0
                            iTOU1 = PitcherListDT2.Rows(i).Item("投球回").ToString
                            iTOU2 = TempDT.Rows(j).Item("大会通算投球回数").ToString
                            iJISEKI1 = PitcherListDT2.Rows(i).Item("自責点").ToString
                            iJISEKI2 = TempDT.Rows(j).Item("大会通算自責点").ToString
                            ' Same 7-inning ERA as the first pitcher block, with innings taken as
                            ' thirds divided by 3.
                            PitcherListDT2.Rows(i).Item("通算防御率") = IIf(iTOU1 + iTOU2 = 0, 0.0, (iJISEKI1 + iJISEKI2) * 7 / ((iTOU1 + iTOU2) / 3))
                        End If
                    Next
                    ' Match-only ERA for unmatched pitchers, then 0.0 when no outs were recorded,
                    ' exactly as in the first pitcher block.
                    If String.IsNullOrEmpty(PitcherListDT2.Rows(i).Item("通算防御率").ToString) _
                        And (CInt(PitcherListDT2.Rows(i).Item("投球回").ToString) <> 0) Then
                        PitcherListDT2.Rows(i).Item("通算防御率") = (CInt(PitcherListDT2.Rows(i).Item("自責点").ToString) * 7) / (CInt(PitcherListDT2.Rows(i).Item("投球回").ToString) / 3)
                    Else
                        If String.IsNullOrEmpty(PitcherListDT2.Rows(i).Item("通算防御率").ToString) Then
                            PitcherListDT2.Rows(i).Item("通算防御率") = 0.0
                        End If
                    End If
                Next
            End If
        End Using

        '-------------------------------
        Select Case FLG
            ' Compares FLG with the exact string "1". Any other value, including an empty or
            ' Nothing FLG, takes the Excel branch.
            Case "1"
                'プレビュー表示
                Dim os As New SBR020_01SUBReport
                Dim obj As New SBR020_02SUBReport
                Dim obj2 As New SBR020_03SUBReport
                Dim obj3 As New SBR020_04SUBReport
                Dim cr As New SBR020Report
                ' Each list is merged into its own dtSBR020_n table of dsL and the dataset is
                ' handed to one report object. The order of the pairs does not matter, because
                ' each touches a different table.
                dsL.dtSBR020_1.Merge(BatterListDT1)
                os.SetDataSource(dsL) 'データセット
                dsL.dtSBR020_2.Merge(PitcherListDT1)
                obj.SetDataSource(dsL) 'データセット
                dsL.dtSBR020_3.Merge(BatterListDT2)
                obj2.SetDataSource(dsL) 'データセット
                dsL.dtSBR020_4.Merge(PitcherListDT2)
                obj3.SetDataSource(dsL) 'データセット

                ' Header data for the main report goes into dtSBR020; cr is the only report object
                ' passed to the preview form below.
                dsL.dtSBR020.Merge(dtMAIN)
                cr.SetDataSource(dsL) 'データセット
                ' All five report objects are switched to landscape before the preview opens.
                os.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
                obj.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
                obj2.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
                obj3.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape
                cr.PrintOptions.PaperOrientation = CrystalDecisions.Shared.PaperOrientation.Landscape

                ' The preview form from NCCommonLib receives the main report in _cr and a base
                ' name in _pdfFileName. ShowDialog is modal, so the Dispose calls below run only
                ' after the window is closed.
                Dim rep As New NCCommonLib.AbsReportPreview()
                With rep
                    ._cr = cr
                    .Text = "リアルタイム試合結果"
                    ._pdfFileName = "リアルタイム試合結果"
                    .ShowDialog()
                End With
                ' Releases the form and then each report object once the preview has closed; none
                ' of them is reused after this branch.
                rep.Dispose()
                cr.Dispose()
                os.Dispose()
                obj.Dispose()
                obj2.Dispose()
                obj3.Dispose()
            Case Else
                'Excel表示
                Dim SaveFileName As String = "【リアルタイム結果_" & DateTime.Now.ToString("yyyyMMddHHmmss") & "】"
                ' SaveFileDialog takes the name ByRef: on OK it holds the chosen path, which
                ' BorderOutExcel saves to; on cancel nothing is written and PrintReport returns
                ' False.
                If SaveFileDialog(SaveFileName) = False Then
                    Return False
                End If
                ' Passes the four computed lists, dtMAIN and the chosen path; any error inside is
                ' handled there and does not reach this method.
                BorderOutExcel(BatterListDT1, PitcherListDT1, BatterListDT2, PitcherListDT2, dtMAIN, SaveFileName)
        End Select
        Return True
    End Function
    ''' <summary>
    ''' EXCEL出力
    ''' </summary>
    ''' <param name="iBDT1">検索結果データテーブル</param>
    ''' <param name="iPDT1">検索結果データテーブル</param>
    ''' <param name="iBDT2">検索結果データテーブル</param>
    ''' <param name="iPDT2">検索結果データテーブル</param>
    ''' <param name="iMAINDT">主要情報データテーブル</param>
    Private Sub BorderOutExcel(ByVal iBDT1 As DataTable, ByVal iPDT1 As DataTable, ByVal iBDT2 As DataTable, ByVal iPDT2 As DataTable, ByVal iMAINDT As DataTable, ByVal iFileName As String)
        '-------------------------------------
        'Excel処理
        Dim workbookSet As SpreadsheetGear.IWorkbookSet
        Dim wb As SpreadsheetGear.IWorkbook
        Dim worksheet As SpreadsheetGear.IWorksheet
        Dim cells As SpreadsheetGear.IRange
        ' Running totals. This first array has four slots, of which the batter total uses three;
        ' later blocks assign a fresh zeroed array, which is how each total starts from zero.
        Dim GOKEI(3) As Integer
        'ワークブック作成（１つ）
        workbookSet = SpreadsheetGear.Factory.GetWorkbookSet(System.Globalization.CultureInfo.CurrentCulture)
        wb = workbookSet.Workbooks.Add()
        'ワークシート作成(データ用)
        worksheet = wb.Worksheets(0)
        ' cells is the whole first sheet; ranges below are taken from it by address strings.
        cells = worksheet.Cells

        'シート設定
        Dim LEN01 As Double = 4.8
        Dim LEN02 As Double = 7.8
        Dim LEN03 As Double = 10.8
        Dim LEN04 As Double = 13.8
        Dim LEN05 As Double = 16.8
        Dim LEN06 As Double = 19.8
        Dim LEN07 As Double = 22.8
        Dim LEN08 As Double = 25.8
        Dim LEN09 As Double = 28.8
        Dim LEN10 As Double = 31.8
        ' Column widths: A–F and H–J narrow for codes and small counts, G wide for player names,
        ' K–Y medium for the average and the fourteen result columns. Pitcher tables reuse the
        ' same columns, so their figures in F–V share these widths.
        worksheet.Cells("A:F").ColumnWidth = LEN01
        worksheet.Cells("G:G").ColumnWidth = LEN09
        worksheet.Cells("H:J").ColumnWidth = LEN01
        worksheet.Cells("K:K").ColumnWidth = LEN02
        worksheet.Cells("L:Y").ColumnWidth = LEN02
        ' Range suffixes: batter tables span A to Y (RENZOKU) and pitcher tables F to V
        ' (RENZOKU2). An address is built as "A" & row & ":Y" & row, so row 6 gives "A6:Y6".
        Dim RENZOKU As String = ":Y"
        Dim RENZOKU2 As String = ":V"
        '罫線終わり
        Dim iRETSU_END As Integer = 26
        Dim iRETSU_END2 As Integer = 23

        ' Any exception while building, saving or opening the file is caught at the end and shown
        ' in a message box. If it happens before SaveAs, no file is written.
        Try
            ' iGYO is the current 1-based sheet row, and every block moves it forward before
            ' writing, so the layout depends on the order of the increments. Trace: title rows
            ' 1–3, blank row 4, team name on row 5, heading on row 6, first batter on rows 7–8.
            Dim iGYO As Integer = 0
            ' All header values come from row 0 of iMAINDT, so it must have at least one row; an
            ' empty table raises an exception that the Catch shows as a message.
            iGYO = iGYO + 1
            cells.Font.Name = "ＭＳ ゴシック"
            cells.Font.Size = 15

            ' Rows 1 to 5, A to Z, are bold and left-aligned for the title block and the first
            ' team's name.
            cells("A" & iGYO & ":Z" & iGYO + 4).Font.Name = "ＭＳ ゴシック"
            cells("A" & iGYO & ":Z" & iGYO + 4).Font.Bold = True
            cells("A" & iGYO & ":Z" & iGYO + 4).HorizontalAlignment = SpreadsheetGear.HAlign.Left

            '大会名
            wb.Worksheets(0).Cells("A" & iGYO).Formula = "大会名：" & iMAINDT.Rows(0).Item("大会名").ToString
            '試合番号
            wb.Worksheets(0).Cells("X" & iGYO).Formula = "試合番号：" & iMAINDT.Rows(0).Item("試合番号").ToString
            iGYO = iGYO + 1
            '会場
            wb.Worksheets(0).Cells("A" & iGYO).Formula = "会場：" & iMAINDT.Rows(0).Item("会場").ToString
            iGYO = iGYO + 1
            '試合日
            wb.Worksheets(0).Cells("A" & iGYO).Formula = "試合日：" & iMAINDT.Rows(0).Item("試合日").ToString

            ' Two increments leave row 4 empty and put the first team's name on row 5.
            iGYO = iGYO + 1
            iGYO = iGYO + 1
            '先攻チーム名
            wb.Worksheets(0).Cells("A" & iGYO).Formula = "先攻チーム名：" & iMAINDT.Rows(0).Item("先攻チーム名").ToString

            '行を飛ばす
            iGYO = iGYO + 1
            '見出し
            cells.Font.Size = 9
            ' Heading row of the first batter table, centred across A–Y.
            cells("A" & iGYO & RENZOKU & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("A" & iGYO & RENZOKU & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 1, iRETSU_END)

            ' Yellow fill with hairlines on top and bottom marks the heading; the vertical rules
            ' for this row were drawn just before.
            cells("A" & iGYO & RENZOKU & iGYO).Interior.Color = System.Drawing.Color.Yellow
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeTop).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeTop).Weight = SpreadsheetGear.BorderWeight.Hairline
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline

            ' Heading labels. L–Y carry [1] to [14], one column per result slot 成績1 to 成績14
            ' written below.
            wb.Worksheets(0).Cells("A" & iGYO).Formula = "打順"
            wb.Worksheets(0).Cells("B" & iGYO).Formula = "守備1"
            wb.Worksheets(0).Cells("C" & iGYO).Formula = "守備2"
            wb.Worksheets(0).Cells("D" & iGYO).Formula = "守備3"
            wb.Worksheets(0).Cells("E" & iGYO).Formula = "守備4"
            wb.Worksheets(0).Cells("F" & iGYO).Formula = "先発"
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "選手名"
            wb.Worksheets(0).Cells("H" & iGYO).Formula = "打数"
            wb.Worksheets(0).Cells("I" & iGYO).Formula = "安打"
            wb.Worksheets(0).Cells("J" & iGYO).Formula = "打点"
            wb.Worksheets(0).Cells("K" & iGYO).Formula = "通算打率"
            wb.Worksheets(0).Cells("L" & iGYO).Formula = "[1]"
            wb.Worksheets(0).Cells("M" & iGYO).Formula = "[2]"
            wb.Worksheets(0).Cells("N" & iGYO).Formula = "[3]"
            wb.Worksheets(0).Cells("O" & iGYO).Formula = "[4]"
            wb.Worksheets(0).Cells("P" & iGYO).Formula = "[5]"
            wb.Worksheets(0).Cells("Q" & iGYO).Formula = "[6]"
            wb.Worksheets(0).Cells("R" & iGYO).Formula = "[7]"
            wb.Worksheets(0).Cells("S" & iGYO).Formula = "[8]"
            wb.Worksheets(0).Cells("T" & iGYO).Formula = "[9]"
            wb.Worksheets(0).Cells("U" & iGYO).Formula = "[10]"
            wb.Worksheets(0).Cells("V" & iGYO).Formula = "[11]"
            wb.Worksheets(0).Cells("W" & iGYO).Formula = "[12]"
            wb.Worksheets(0).Cells("X" & iGYO).Formula = "[13]"
            wb.Worksheets(0).Cells("Y" & iGYO).Formula = "[14]"

            ' Each batter takes two sheet rows. The upper row gets the 成績n_1 values, and the lower
            ' row gets 成績n_2 plus columns A–K. Example: after heading row 6 the first batter fills
            ' rows 7 and 8, the second rows 9 and 10.
            For I01 As Integer = 0 To iBDT1.Rows.Count - 1
                iGYO = iGYO + 1
                '
                cells.Font.Size = 9
                ' Formatting covers both rows of the pair, since the row counter has not yet moved
                ' to the lower one.
                cells("A" & iGYO & RENZOKU & iGYO + 1).Font.Name = "ＭＳ ゴシック"
                cells("A" & iGYO & RENZOKU & iGYO + 1).HorizontalAlignment = SpreadsheetGear.HAlign.Center

                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO + 1, 1, iRETSU_END)
                ' Moves to the lower row of the pair. The bottom hairline drawn here separates one
                ' batter from the next; no line is drawn between a batter's two rows.
                iGYO = iGYO + 1
                cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
                cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 1, iRETSU_END)
                ' Assigning text to Formula enters it as if typed, so numeric strings become
                ' numbers in the cell and the number formats set nearby apply to them.
                wb.Worksheets(0).Cells("A" & iGYO).Formula = iBDT1.Rows(I01).Item("打順").ToString
                wb.Worksheets(0).Cells("B" & iGYO).Formula = iBDT1.Rows(I01).Item("守備位置1").ToString
                wb.Worksheets(0).Cells("C" & iGYO).Formula = iBDT1.Rows(I01).Item("守備位置2").ToString
                wb.Worksheets(0).Cells("D" & iGYO).Formula = iBDT1.Rows(I01).Item("守備位置3").ToString
                wb.Worksheets(0).Cells("E" & iGYO).Formula = iBDT1.Rows(I01).Item("守備位置4").ToString
                wb.Worksheets(0).Cells("F" & iGYO).Formula = iBDT1.Rows(I01).Item("先発").ToString
                wb.Worksheets(0).Cells("G" & iGYO).Formula = iBDT1.Rows(I01).Item("選手名").ToString
                wb.Worksheets(0).Cells("H" & iGYO).Formula = iBDT1.Rows(I01).Item("打席数").ToString
                wb.Worksheets(0).Cells("I" & iGYO).Formula = iBDT1.Rows(I01).Item("安打数").ToString
                wb.Worksheets(0).Cells("J" & iGYO).Formula = iBDT1.Rows(I01).Item("打点").ToString
                ' Three decimals for the average, set before the value goes in; 0.35294 shows as
                ' 0.353.
                cells("K" & iGYO).NumberFormat = "0.000"
                wb.Worksheets(0).Cells("K" & iGYO).Formula = iBDT1.Rows(I01).Item("通算打率").ToString

                ' Result slots: each _1 column goes to the row above (iGYO − 1) and each _2 column
                ' to the current row, so one plate appearance can show two stacked entries.
                wb.Worksheets(0).Cells("L" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績1_1").ToString
                wb.Worksheets(0).Cells("L" & iGYO).Formula = iBDT1.Rows(I01).Item("成績1_2").ToString
                wb.Worksheets(0).Cells("M" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績2_1").ToString
                wb.Worksheets(0).Cells("M" & iGYO).Formula = iBDT1.Rows(I01).Item("成績2_2").ToString
                wb.Worksheets(0).Cells("N" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績3_1").ToString
                wb.Worksheets(0).Cells("N" & iGYO).Formula = iBDT1.Rows(I01).Item("成績3_2").ToString
                wb.Worksheets(0).Cells("O" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績4_1").ToString
                wb.Worksheets(0).Cells("O" & iGYO).Formula = iBDT1.Rows(I01).Item("成績4_2").ToString
                wb.Worksheets(0).Cells("P" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績5_1").ToString
                wb.Worksheets(0).Cells("P" & iGYO).Formula = iBDT1.Rows(I01).Item("成績5_2").ToString
                wb.Worksheets(0).Cells("Q" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績6_1").ToString
                wb.Worksheets(0).Cells("Q" & iGYO).Formula = iBDT1.Rows(I01).Item("成績6_2").ToString
                wb.Worksheets(0).Cells("R" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績7_1").ToString
                wb.Worksheets(0).Cells("R" & iGYO).Formula = iBDT1.Rows(I01).Item("成績7_2").ToString
                wb.Worksheets(0).Cells("S" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績8_1").ToString
                wb.Worksheets(0).Cells("S" & iGYO).Formula = iBDT1.Rows(I01).Item("成績8_2").ToString
                wb.Worksheets(0).Cells("T" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績9_1").ToString
                wb.Worksheets(0).Cells("T" & iGYO).Formula = iBDT1.Rows(I01).Item("成績9_2").ToString
                wb.Worksheets(0).Cells("U" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績10_1").ToString
                wb.Worksheets(0).Cells("U" & iGYO).Formula = iBDT1.Rows(I01).Item("成績10_2").ToString
                wb.Worksheets(0).Cells("V" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績11_1").ToString
                wb.Worksheets(0).Cells("V" & iGYO).Formula = iBDT1.Rows(I01).Item("成績11_2").ToString
                wb.Worksheets(0).Cells("W" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績12_1").ToString
                wb.Worksheets(0).Cells("W" & iGYO).Formula = iBDT1.Rows(I01).Item("成績12_2").ToString
                wb.Worksheets(0).Cells("X" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績13_1").ToString
                wb.Worksheets(0).Cells("X" & iGYO).Formula = iBDT1.Rows(I01).Item("成績13_2").ToString
                wb.Worksheets(0).Cells("Y" & iGYO - 1).Formula = iBDT1.Rows(I01).Item("成績14_1").ToString
                wb.Worksheets(0).Cells("Y" & iGYO).Formula = iBDT1.Rows(I01).Item("成績14_2").ToString
            Next

            ' Total row for the first batter table, placed directly under the last batter's lower
            ' row.
            iGYO = iGYO + 1
            '
            cells.Font.Size = 9
            cells("A" & iGYO & RENZOKU & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("A" & iGYO & RENZOKU & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 1, iRETSU_END)
            '色
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline

            ' Light grey fill sets the total row apart from the player rows.
            cells("A" & iGYO & RENZOKU & iGYO).Interior.Color = System.Drawing.Color.LightGray
            For I01 As Integer = 0 To iBDT1.Rows.Count - 1
                ' Adds 打席数, 安打数 and 打点 over all batters into GOKEI(0), (1) and (2). The "0" test
                ' only skips adding zero; any other text goes to CInt, so these columns must hold
                ' whole numbers.
                If iBDT1.Rows(I01).Item("打席数").ToString <> "0" Then GOKEI(0) = GOKEI(0) + CInt(iBDT1.Rows(I01).Item("打席数").ToString)
                If iBDT1.Rows(I01).Item("安打数").ToString <> "0" Then GOKEI(1) = GOKEI(1) + CInt(iBDT1.Rows(I01).Item("安打数").ToString)
                If iBDT1.Rows(I01).Item("打点").ToString <> "0" Then GOKEI(2) = GOKEI(2) + CInt(iBDT1.Rows(I01).Item("打点").ToString)
            Next
            ' The label sits in the name column G and the sums in H–J, matching the heading labels
            ' 打数, 安打 and 打点.
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "合計"
            wb.Worksheets(0).Cells("H" & iGYO).Formula = GOKEI(0).ToString
            wb.Worksheets(0).Cells("I" & iGYO).Formula = GOKEI(1).ToString
            wb.Worksheets(0).Cells("J" & iGYO).Formula = GOKEI(2).ToString
            ' No team-level combined average is calculated, so the average column shows a dash.
            wb.Worksheets(0).Cells("K" & iGYO).Formula = "-"
            wb.Worksheets(0).Cells("L" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("M" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("N" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("O" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("P" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("Q" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("R" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("S" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("T" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("U" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("V" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("W" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("X" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("Y" & iGYO - 1).Formula = "-"

            ' One step past the total row, then two more. The pitcher heading uses rows iGYO − 1
            ' and iGYO, leaving one empty row after the batter total.
            iGYO = iGYO + 1
            '行を飛ばす
            iGYO = iGYO + 2
            '見出し
            cells.Font.Size = 9
            ' The pitcher heading spans both rows from F to V.
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO - 1, iGYO, 6, iRETSU_END2)

            ' Yellow fill for both heading rows, with a top hairline on the upper one and a bottom
            ' hairline on the lower one.
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO).Interior.Color = System.Drawing.Color.Yellow
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeTop).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeTop).Weight = SpreadsheetGear.BorderWeight.Hairline

            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline

            ' A hairline under N:O on the upper row separates the merged label from the two
            ' sub-labels beneath it.
            cells("N" & iGYO - 1 & ":O" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("N" & iGYO - 1 & ":O" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline


            ' Labels on the lower heading row; F holds the pitching order and G the player name.
            wb.Worksheets(0).Cells("F" & iGYO).Formula = "登板"
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "選手名"
            wb.Worksheets(0).Cells("H" & iGYO - 1 & ":I" & iGYO).Merge()
            wb.Worksheets(0).Cells("H" & iGYO - 1).Formula = "投球回数"
            wb.Worksheets(0).Cells("J" & iGYO).Formula = "打者"
            wb.Worksheets(0).Cells("K" & iGYO).Formula = "被安打"
            wb.Worksheets(0).Cells("L" & iGYO).Formula = "失点"
            wb.Worksheets(0).Cells("M" & iGYO).Formula = "自責点"
            ' N:O is merged on the upper heading row only, so the lower row can carry the two
            ' sub-labels バント and フライ.
            wb.Worksheets(0).Cells("N" & iGYO - 1 & ":O" & iGYO - 1).Merge()
            wb.Worksheets(0).Cells("N" & iGYO - 1).Formula = "被犠牲打"
            wb.Worksheets(0).Cells("N" & iGYO).Formula = "バント"
            wb.Worksheets(0).Cells("O" & iGYO).Formula = "フライ"
            wb.Worksheets(0).Cells("P" & iGYO).Formula = "与四球"
            wb.Worksheets(0).Cells("Q" & iGYO).Formula = "与死球"
            wb.Worksheets(0).Cells("R" & iGYO).Formula = "奪三振"
            wb.Worksheets(0).Cells("S" & iGYO).Formula = "被本塁打"
            wb.Worksheets(0).Cells("T" & iGYO).Formula = "暴投"
            wb.Worksheets(0).Cells("U" & iGYO).Formula = "不正投球"
            wb.Worksheets(0).Cells("V" & iGYO).Formula = "通算防御率"

            ' The address "H" & iGYO & ":I" & iGYO − 1 names the same two-row block as the merged
            ' cell, written bottom to top. The corners are normalised, so its bottom edge is the
            ' lower heading row.
            cells("H" & iGYO & ":I" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("H" & iGYO & ":I" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
            ' Each pitcher takes a single row, unlike the two-row batter layout.
            For I01 As Integer = 0 To iPDT1.Rows.Count - 1
                '投手
                iGYO = iGYO + 1
                '
                cells.Font.Size = 9
                cells("F" & iGYO & RENZOKU2 & iGYO).Font.Name = "ＭＳ ゴシック"
                cells("F" & iGYO & RENZOKU2 & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 6, iRETSU_END2)
                '
                cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
                cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 6, iRETSU_END2)

                ' F holds 登板順, so pitchers appear in the order of the list rows, not re-sorted
                ' here.
                wb.Worksheets(0).Cells("F" & iGYO).Formula = iPDT1.Rows(I01).Item("登板順").ToString
                wb.Worksheets(0).Cells("G" & iGYO).Formula = iPDT1.Rows(I01).Item("選手名").ToString
                ' Whole innings go into H as they come from the list.
                wb.Worksheets(0).Cells("H" & iGYO).Formula = iPDT1.Rows(I01).Item("投球回数").ToString
                cells("I" & iGYO).NumberFormat = "@"
                wb.Worksheets(0).Cells("I" & iGYO).Formula = iPDT1.Rows(I01).Item("投球n").ToString
                wb.Worksheets(0).Cells("J" & iGYO).Formula = iPDT1.Rows(I01).Item("打者数").ToString
                wb.Worksheets(0).Cells("K" & iGYO).Formula = iPDT1.Rows(I01).Item("安打数").ToString
                wb.Worksheets(0).Cells("L" & iGYO).Formula = iPDT1.Rows(I01).Item("失点").ToString
                wb.Worksheets(0).Cells("M" & iGYO).Formula = iPDT1.Rows(I01).Item("自責点").ToString
                wb.Worksheets(0).Cells("N" & iGYO).Formula = iPDT1.Rows(I01).Item("犠打").ToString
                wb.Worksheets(0).Cells("O" & iGYO).Formula = iPDT1.Rows(I01).Item("犠飛").ToString
                wb.Worksheets(0).Cells("P" & iGYO).Formula = iPDT1.Rows(I01).Item("四球").ToString
                wb.Worksheets(0).Cells("Q" & iGYO).Formula = iPDT1.Rows(I01).Item("死球").ToString
                wb.Worksheets(0).Cells("R" & iGYO).Formula = iPDT1.Rows(I01).Item("三振").ToString
                wb.Worksheets(0).Cells("S" & iGYO).Formula = iPDT1.Rows(I01).Item("本塁打").ToString
                wb.Worksheets(0).Cells("T" & iGYO).Formula = iPDT1.Rows(I01).Item("暴投").ToString
                wb.Worksheets(0).Cells("U" & iGYO).Formula = iPDT1.Rows(I01).Item("不正投球").ToString
                ' Two decimals for the ERA; 1.5 shows as 1.50.
                cells("V" & iGYO).NumberFormat = "0.00"
                wb.Worksheets(0).Cells("V" & iGYO).Formula = iPDT1.Rows(I01).Item("通算防御率").ToString
            Next
            ' Pitcher total row, directly under the last pitcher, filled light grey like the
            ' batter total.
            iGYO = iGYO + 1
            '
            cells.Font.Size = 9
            cells("F" & iGYO & RENZOKU2 & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("F" & iGYO & RENZOKU2 & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center
            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 6, iRETSU_END2)

            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
            cells("F" & iGYO & RENZOKU2 & iGYO).Interior.Color = System.Drawing.Color.LightGray

            'ピッチャー合計
            GOKEI = New Integer(14) {}
            ' A fresh 15-slot zeroed array holds the pitcher totals. Indices 0–13 are used, and
            ' they are written out below in a different order from how they are summed; for
            ' example GOKEI(12) goes to H and GOKEI(0) to J.
            For I01 As Integer = 0 To iPDT1.Rows.Count - 1
                If iPDT1.Rows(I01).Item("打者数").ToString <> "0" Then GOKEI(0) = GOKEI(0) + CInt(iPDT1.Rows(I01).Item("打者数").ToString)
                If iPDT1.Rows(I01).Item("安打数").ToString <> "0" Then GOKEI(1) = GOKEI(1) + CInt(iPDT1.Rows(I01).Item("安打数").ToString)
                If iPDT1.Rows(I01).Item("本塁打").ToString <> "0" Then GOKEI(2) = GOKEI(2) + CInt(iPDT1.Rows(I01).Item("本塁打").ToString)
                If iPDT1.Rows(I01).Item("三振").ToString <> "0" Then GOKEI(3) = GOKEI(3) + CInt(iPDT1.Rows(I01).Item("三振").ToString)
                If iPDT1.Rows(I01).Item("死球").ToString <> "0" Then GOKEI(4) = GOKEI(4) + CInt(iPDT1.Rows(I01).Item("死球").ToString)
                If iPDT1.Rows(I01).Item("四球").ToString <> "0" Then GOKEI(5) = GOKEI(5) + CInt(iPDT1.Rows(I01).Item("四球").ToString)
                If iPDT1.Rows(I01).Item("不正投球").ToString <> "0" Then GOKEI(6) = GOKEI(6) + CInt(iPDT1.Rows(I01).Item("不正投球").ToString)
                If iPDT1.Rows(I01).Item("犠打").ToString <> "0" Then GOKEI(7) = GOKEI(7) + CInt(iPDT1.Rows(I01).Item("犠打").ToString)
                If iPDT1.Rows(I01).Item("犠飛").ToString <> "0" Then GOKEI(8) = GOKEI(8) + CInt(iPDT1.Rows(I01).Item("犠飛").ToString)
                If iPDT1.Rows(I01).Item("暴投").ToString <> "0" Then GOKEI(9) = GOKEI(9) + CInt(iPDT1.Rows(I01).Item("暴投").ToString)
                If iPDT1.Rows(I01).Item("失点").ToString <> "0" Then GOKEI(10) = GOKEI(10) + CInt(iPDT1.Rows(I01).Item("失点").ToString)
                If iPDT1.Rows(I01).Item("自責点").ToString <> "0" Then GOKEI(11) = GOKEI(11) + CInt(iPDT1.Rows(I01).Item("自責点").ToString)
                If iPDT1.Rows(I01).Item("投球回数").ToString <> "0" Then GOKEI(12) = GOKEI(12) + CInt(iPDT1.Rows(I01).Item("投球回数").ToString)
                If iPDT1.Rows(I01).Item("投球回2").ToString <> "0" Then GOKEI(13) = GOKEI(13) + CInt(iPDT1.Rows(I01).Item("投球回2").ToString)
            Next
            ' Carries thirds into whole innings. Example: whole 5 + 2 = 7 and thirds 2 + 2 = 4
            ' give H = 7 + Floor(4 / 3) = 8 and I = 4 Mod 3 = 1. Floor works on a Double because /
            ' divides as Double in VB.
            GOKEI(12) = GOKEI(12) + CInt(Math.Floor(GOKEI(13) / 3))
            GOKEI(13) = GOKEI(13) Mod 3
            ' Each sum goes under its heading, following the column order of the heading row, not
            ' the index order of GOKEI.
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "合計"
            wb.Worksheets(0).Cells("H" & iGYO).Formula = GOKEI(12).ToString
            wb.Worksheets(0).Cells("I" & iGYO).Formula = GOKEI(13).ToString
            wb.Worksheets(0).Cells("J" & iGYO).Formula = GOKEI(0).ToString
            wb.Worksheets(0).Cells("K" & iGYO).Formula = GOKEI(1).ToString
            wb.Worksheets(0).Cells("L" & iGYO).Formula = GOKEI(10).ToString
            wb.Worksheets(0).Cells("M" & iGYO).Formula = GOKEI(11).ToString
            wb.Worksheets(0).Cells("N" & iGYO).Formula = GOKEI(7).ToString
            wb.Worksheets(0).Cells("O" & iGYO).Formula = GOKEI(8).ToString
            wb.Worksheets(0).Cells("P" & iGYO).Formula = GOKEI(5).ToString
            wb.Worksheets(0).Cells("Q" & iGYO).Formula = GOKEI(4).ToString
            wb.Worksheets(0).Cells("R" & iGYO).Formula = GOKEI(3).ToString
            wb.Worksheets(0).Cells("S" & iGYO).Formula = GOKEI(2).ToString
            wb.Worksheets(0).Cells("T" & iGYO).Formula = GOKEI(9).ToString
            wb.Worksheets(0).Cells("U" & iGYO).Formula = GOKEI(6).ToString
            ' No team ERA is computed, so the last column of the total row gets a dash.
            wb.Worksheets(0).Cells("V" & iGYO).Formula = "-"


            ' Leaves one empty row, then starts the second team's block with a 15-point bold name
            ' row, like the first team's title.
            iGYO = iGYO + 1
            '行を飛ばす
            iGYO = iGYO + 1
            cells.Font.Size = 15
            cells("A" & iGYO & ":Z" & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("A" & iGYO & ":Z" & iGYO).Font.Bold = True
            cells("A" & iGYO & ":Z" & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Left

            '後攻チーム名
            wb.Worksheets(0).Cells("A" & iGYO).Formula = "後攻チーム名：" & iMAINDT.Rows(0).Item("後攻チーム名").ToString
            '行を飛ばす
            iGYO = iGYO + 1
            '見出し
            cells.Font.Size = 9
            ' From here the layout repeats the first team's batter and pitcher blocks using iBDT2
            ' and iPDT2. A change to one block's columns or row steps has to be made in the other
            ' as well, to keep both halves aligned.
            cells("A" & iGYO & RENZOKU & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("A" & iGYO & RENZOKU & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 1, iRETSU_END)
            '
            cells("A" & iGYO & RENZOKU & iGYO).Interior.Color = System.Drawing.Color.Yellow
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeTop).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeTop).Weight = SpreadsheetGear.BorderWeight.Hairline
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline

            wb.Worksheets(0).Cells("A" & iGYO).Formula = "打順"
            wb.Worksheets(0).Cells("B" & iGYO).Formula = "守備1"
            wb.Worksheets(0).Cells("C" & iGYO).Formula = "守備2"
            wb.Worksheets(0).Cells("D" & iGYO).Formula = "守備3"
            wb.Worksheets(0).Cells("E" & iGYO).Formula = "守備4"
            wb.Worksheets(0).Cells("F" & iGYO).Formula = "先発"

            wb.Worksheets(0).Cells("G" & iGYO).Formula = "選手名"
            wb.Worksheets(0).Cells("H" & iGYO).Formula = "打数"
            wb.Worksheets(0).Cells("I" & iGYO).Formula = "安打"
            wb.Worksheets(0).Cells("J" & iGYO).Formula = "打点"
            wb.Worksheets(0).Cells("K" & iGYO).Formula = "通算打率"
            wb.Worksheets(0).Cells("L" & iGYO).Formula = "[1]"
            wb.Worksheets(0).Cells("M" & iGYO).Formula = "[2]"
            wb.Worksheets(0).Cells("N" & iGYO).Formula = "[3]"
            wb.Worksheets(0).Cells("O" & iGYO).Formula = "[4]"
            wb.Worksheets(0).Cells("P" & iGYO).Formula = "[5]"
            wb.Worksheets(0).Cells("Q" & iGYO).Formula = "[6]"
            wb.Worksheets(0).Cells("R" & iGYO).Formula = "[7]"
            wb.Worksheets(0).Cells("S" & iGYO).Formula = "[8]"
            wb.Worksheets(0).Cells("T" & iGYO).Formula = "[9]"
            wb.Worksheets(0).Cells("U" & iGYO).Formula = "[10]"
            wb.Worksheets(0).Cells("V" & iGYO).Formula = "[11]"
            wb.Worksheets(0).Cells("W" & iGYO).Formula = "[12]"
            wb.Worksheets(0).Cells("X" & iGYO).Formula = "[13]"
            wb.Worksheets(0).Cells("Y" & iGYO).Formula = "[14]"

            ' Two rows per batter, exactly as in the first batter table.
            For I01 As Integer = 0 To iBDT2.Rows.Count - 1
                iGYO = iGYO + 1
                '
                cells.Font.Size = 9
                cells("A" & iGYO & RENZOKU & iGYO + 1).Font.Name = "ＭＳ ゴシック"
                cells("A" & iGYO & RENZOKU & iGYO + 1).HorizontalAlignment = SpreadsheetGear.HAlign.Center

                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO + 1, 1, iRETSU_END)
                iGYO = iGYO + 1
                cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
                cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 1, iRETSU_END)
                ' Columns A–K on the lower row of the pair, with the average formatted to three
                ' decimals just below.
                wb.Worksheets(0).Cells("A" & iGYO).Formula = iBDT2.Rows(I01).Item("打順").ToString
                wb.Worksheets(0).Cells("B" & iGYO).Formula = iBDT2.Rows(I01).Item("守備位置1").ToString
                wb.Worksheets(0).Cells("C" & iGYO).Formula = iBDT2.Rows(I01).Item("守備位置2").ToString
                wb.Worksheets(0).Cells("D" & iGYO).Formula = iBDT2.Rows(I01).Item("守備位置3").ToString
                wb.Worksheets(0).Cells("E" & iGYO).Formula = iBDT2.Rows(I01).Item("守備位置4").ToString
                wb.Worksheets(0).Cells("F" & iGYO).Formula = iBDT2.Rows(I01).Item("先発").ToString
                wb.Worksheets(0).Cells("G" & iGYO).Formula = iBDT2.Rows(I01).Item("選手名").ToString
                wb.Worksheets(0).Cells("H" & iGYO).Formula = iBDT2.Rows(I01).Item("打席数").ToString
                wb.Worksheets(0).Cells("I" & iGYO).Formula = iBDT2.Rows(I01).Item("安打数").ToString
                wb.Worksheets(0).Cells("J" & iGYO).Formula = iBDT2.Rows(I01).Item("打点").ToString
                cells("K" & iGYO).NumberFormat = "0.000"
                wb.Worksheets(0).Cells("K" & iGYO).Formula = iBDT2.Rows(I01).Item("通算打率").ToString

                ' Result slots split over the two rows: _1 values above, _2 values on the current
                ' row.
                wb.Worksheets(0).Cells("L" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績1_1").ToString
                wb.Worksheets(0).Cells("L" & iGYO).Formula = iBDT2.Rows(I01).Item("成績1_2").ToString
                wb.Worksheets(0).Cells("M" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績2_1").ToString
                wb.Worksheets(0).Cells("M" & iGYO).Formula = iBDT2.Rows(I01).Item("成績2_2").ToString
                wb.Worksheets(0).Cells("N" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績3_1").ToString
                wb.Worksheets(0).Cells("N" & iGYO).Formula = iBDT2.Rows(I01).Item("成績3_2").ToString
                wb.Worksheets(0).Cells("O" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績4_1").ToString
                wb.Worksheets(0).Cells("O" & iGYO).Formula = iBDT2.Rows(I01).Item("成績4_2").ToString
                wb.Worksheets(0).Cells("P" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績5_1").ToString
                wb.Worksheets(0).Cells("P" & iGYO).Formula = iBDT2.Rows(I01).Item("成績5_2").ToString
                wb.Worksheets(0).Cells("Q" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績6_1").ToString
                wb.Worksheets(0).Cells("Q" & iGYO).Formula = iBDT2.Rows(I01).Item("成績6_2").ToString
                wb.Worksheets(0).Cells("R" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績7_1").ToString
                wb.Worksheets(0).Cells("R" & iGYO).Formula = iBDT2.Rows(I01).Item("成績7_2").ToString
                wb.Worksheets(0).Cells("S" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績8_1").ToString
                wb.Worksheets(0).Cells("S" & iGYO).Formula = iBDT2.Rows(I01).Item("成績8_2").ToString
                wb.Worksheets(0).Cells("T" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績9_1").ToString
                wb.Worksheets(0).Cells("T" & iGYO).Formula = iBDT2.Rows(I01).Item("成績9_2").ToString
                wb.Worksheets(0).Cells("U" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績10_1").ToString
                wb.Worksheets(0).Cells("U" & iGYO).Formula = iBDT2.Rows(I01).Item("成績10_2").ToString
                wb.Worksheets(0).Cells("V" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績11_1").ToString
                wb.Worksheets(0).Cells("V" & iGYO).Formula = iBDT2.Rows(I01).Item("成績11_2").ToString
                wb.Worksheets(0).Cells("W" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績12_1").ToString
                wb.Worksheets(0).Cells("W" & iGYO).Formula = iBDT2.Rows(I01).Item("成績12_2").ToString
                wb.Worksheets(0).Cells("X" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績13_1").ToString
                wb.Worksheets(0).Cells("X" & iGYO).Formula = iBDT2.Rows(I01).Item("成績13_2").ToString
                wb.Worksheets(0).Cells("Y" & iGYO - 1).Formula = iBDT2.Rows(I01).Item("成績14_1").ToString
                wb.Worksheets(0).Cells("Y" & iGYO).Formula = iBDT2.Rows(I01).Item("成績14_2").ToString
            Next

            ' Total row for the second batter table.
            iGYO = iGYO + 1
            '
            cells.Font.Size = 9
            cells("A" & iGYO & RENZOKU & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("A" & iGYO & RENZOKU & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 1, iRETSU_END)
            '色
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("A" & iGYO & RENZOKU & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline

            cells("A" & iGYO & RENZOKU & iGYO).Interior.Color = System.Drawing.Color.LightGray
            ' GOKEI is reallocated with three zeroed slots, so the second team's batter totals do
            ' not include the first team's pitcher sums.
            GOKEI = New Integer(2) {}
            ' Same summing rule as the first team: zeros are skipped, and any other text must
            ' convert with CInt.
            For I01 As Integer = 0 To iBDT2.Rows.Count - 1
                If iBDT2.Rows(I01).Item("打席数").ToString <> "0" Then GOKEI(0) = GOKEI(0) + CInt(iBDT2.Rows(I01).Item("打席数").ToString)
                If iBDT2.Rows(I01).Item("安打数").ToString <> "0" Then GOKEI(1) = GOKEI(1) + CInt(iBDT2.Rows(I01).Item("安打数").ToString)
                If iBDT2.Rows(I01).Item("打点").ToString <> "0" Then GOKEI(2) = GOKEI(2) + CInt(iBDT2.Rows(I01).Item("打点").ToString)
            Next
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "合計"
            wb.Worksheets(0).Cells("H" & iGYO).Formula = GOKEI(0).ToString
            wb.Worksheets(0).Cells("I" & iGYO).Formula = GOKEI(1).ToString
            wb.Worksheets(0).Cells("J" & iGYO).Formula = GOKEI(2).ToString
            wb.Worksheets(0).Cells("K" & iGYO).Formula = "-"
            wb.Worksheets(0).Cells("L" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("M" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("N" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("O" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("P" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("Q" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("R" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("S" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("T" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("U" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("V" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("W" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("X" & iGYO - 1).Formula = "-"
            wb.Worksheets(0).Cells("Y" & iGYO - 1).Formula = "-"

            ' Same spacing as before: one empty row, then a two-row pitcher heading at iGYO − 1
            ' and iGYO.
            iGYO = iGYO + 1
            '行を飛ばす
            iGYO = iGYO + 2
            '見出し
            cells.Font.Size = 9
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO - 1, iGYO, 6, iRETSU_END2)

            cells("F" & iGYO - 1 & RENZOKU2 & iGYO).Interior.Color = System.Drawing.Color.Yellow
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeTop).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("F" & iGYO - 1 & RENZOKU2 & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeTop).Weight = SpreadsheetGear.BorderWeight.Hairline

            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline

            cells("N" & iGYO - 1 & ":O" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("N" & iGYO - 1 & ":O" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline


            wb.Worksheets(0).Cells("F" & iGYO).Formula = "登板"
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "選手名"
            wb.Worksheets(0).Cells("H" & iGYO - 1 & ":I" & iGYO).Merge()
            wb.Worksheets(0).Cells("H" & iGYO - 1).Formula = "投球回数"
            wb.Worksheets(0).Cells("J" & iGYO).Formula = "打者"
            wb.Worksheets(0).Cells("K" & iGYO).Formula = "被安打"
            wb.Worksheets(0).Cells("L" & iGYO).Formula = "失点"
            wb.Worksheets(0).Cells("M" & iGYO).Formula = "自責点"
            ' Same merged sacrifice label over N:O on the upper row, with sub-labels below.
            wb.Worksheets(0).Cells("N" & iGYO - 1 & ":O" & iGYO - 1).Merge()
            wb.Worksheets(0).Cells("N" & iGYO - 1).Formula = "被犠牲打"
            wb.Worksheets(0).Cells("N" & iGYO).Formula = "バント"
            wb.Worksheets(0).Cells("O" & iGYO).Formula = "フライ"
            wb.Worksheets(0).Cells("P" & iGYO).Formula = "与四球"
            wb.Worksheets(0).Cells("Q" & iGYO).Formula = "与死球"
            wb.Worksheets(0).Cells("R" & iGYO).Formula = "奪三振"
            wb.Worksheets(0).Cells("S" & iGYO).Formula = "被本塁打"
            wb.Worksheets(0).Cells("T" & iGYO).Formula = "暴投"
            wb.Worksheets(0).Cells("U" & iGYO).Formula = "不正投球"
            wb.Worksheets(0).Cells("V" & iGYO).Formula = "通算防御率"

            cells("H" & iGYO & ":I" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("H" & iGYO & ":I" & iGYO - 1).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
            ' One row per pitcher of the second list, with the same columns and number formats as
            ' the first pitcher table.
            For I01 As Integer = 0 To iPDT2.Rows.Count - 1
                '投手
                iGYO = iGYO + 1
                '
                cells.Font.Size = 9
                cells("F" & iGYO & RENZOKU2 & iGYO).Font.Name = "ＭＳ ゴシック"
                cells("F" & iGYO & RENZOKU2 & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center

                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 6, iRETSU_END2)
                '
                cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
                cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
                '罫線
                BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 6, iRETSU_END2)

                wb.Worksheets(0).Cells("F" & iGYO).Formula = iPDT2.Rows(I01).Item("登板順").ToString
                wb.Worksheets(0).Cells("G" & iGYO).Formula = iPDT2.Rows(I01).Item("選手名").ToString
                wb.Worksheets(0).Cells("H" & iGYO).Formula = iPDT2.Rows(I01).Item("投球回数").ToString
                cells("I" & iGYO).NumberFormat = "@"
                wb.Worksheets(0).Cells("I" & iGYO).Formula = iPDT2.Rows(I01).Item("投球n").ToString
                wb.Worksheets(0).Cells("J" & iGYO).Formula = iPDT2.Rows(I01).Item("打者数").ToString
                wb.Worksheets(0).Cells("K" & iGYO).Formula = iPDT2.Rows(I01).Item("安打数").ToString
                wb.Worksheets(0).Cells("L" & iGYO).Formula = iPDT2.Rows(I01).Item("失点").ToString
                wb.Worksheets(0).Cells("M" & iGYO).Formula = iPDT2.Rows(I01).Item("自責点").ToString
                wb.Worksheets(0).Cells("N" & iGYO).Formula = iPDT2.Rows(I01).Item("犠打").ToString
                wb.Worksheets(0).Cells("O" & iGYO).Formula = iPDT2.Rows(I01).Item("犠飛").ToString
                wb.Worksheets(0).Cells("P" & iGYO).Formula = iPDT2.Rows(I01).Item("四球").ToString
                wb.Worksheets(0).Cells("Q" & iGYO).Formula = iPDT2.Rows(I01).Item("死球").ToString
                wb.Worksheets(0).Cells("R" & iGYO).Formula = iPDT2.Rows(I01).Item("三振").ToString
                wb.Worksheets(0).Cells("S" & iGYO).Formula = iPDT2.Rows(I01).Item("本塁打").ToString
                wb.Worksheets(0).Cells("T" & iGYO).Formula = iPDT2.Rows(I01).Item("暴投").ToString
                wb.Worksheets(0).Cells("U" & iGYO).Formula = iPDT2.Rows(I01).Item("不正投球").ToString
                ' ERA shown with two decimals, as in the first pitcher table.
                cells("V" & iGYO).NumberFormat = "0.00"
                wb.Worksheets(0).Cells("V" & iGYO).Formula = iPDT2.Rows(I01).Item("通算防御率").ToString
            Next
            ' Second pitcher total row, grey with a bottom hairline.
            iGYO = iGYO + 1
            '
            cells.Font.Size = 9
            cells("F" & iGYO & RENZOKU2 & iGYO).Font.Name = "ＭＳ ゴシック"
            cells("F" & iGYO & RENZOKU2 & iGYO).HorizontalAlignment = SpreadsheetGear.HAlign.Center
            '罫線
            BORDER_LINE_TATE(workbookSet, wb, worksheet, cells, iGYO, iGYO, 6, iRETSU_END2)

            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).LineStyle = SpreadsheetGear.LineStyle.Continuous
            cells("F" & iGYO & RENZOKU2 & iGYO).Borders(SpreadsheetGear.BordersIndex.EdgeBottom).Weight = SpreadsheetGear.BorderWeight.Hairline
            cells("F" & iGYO & RENZOKU2 & iGYO).Interior.Color = System.Drawing.Color.LightGray

            'ピッチャー合計
            GOKEI = New Integer(14) {}
            ' Fresh zeroed sums for the second pitcher list, filled in the same index layout as
            ' the first pitcher total.
            For I01 As Integer = 0 To iPDT2.Rows.Count - 1
                If iPDT2.Rows(I01).Item("打者数").ToString <> "0" Then GOKEI(0) = GOKEI(0) + CInt(iPDT2.Rows(I01).Item("打者数").ToString)
                If iPDT2.Rows(I01).Item("安打数").ToString <> "0" Then GOKEI(1) = GOKEI(1) + CInt(iPDT2.Rows(I01).Item("安打数").ToString)
                If iPDT2.Rows(I01).Item("本塁打").ToString <> "0" Then GOKEI(2) = GOKEI(2) + CInt(iPDT2.Rows(I01).Item("本塁打").ToString)
                If iPDT2.Rows(I01).Item("三振").ToString <> "0" Then GOKEI(3) = GOKEI(3) + CInt(iPDT2.Rows(I01).Item("三振").ToString)
                If iPDT2.Rows(I01).Item("死球").ToString <> "0" Then GOKEI(4) = GOKEI(4) + CInt(iPDT2.Rows(I01).Item("死球").ToString)
                If iPDT2.Rows(I01).Item("四球").ToString <> "0" Then GOKEI(5) = GOKEI(5) + CInt(iPDT2.Rows(I01).Item("四球").ToString)
                If iPDT2.Rows(I01).Item("不正投球").ToString <> "0" Then GOKEI(6) = GOKEI(6) + CInt(iPDT2.Rows(I01).Item("不正投球").ToString)
                If iPDT2.Rows(I01).Item("犠打").ToString <> "0" Then GOKEI(7) = GOKEI(7) + CInt(iPDT2.Rows(I01).Item("犠打").ToString)
                If iPDT2.Rows(I01).Item("犠飛").ToString <> "0" Then GOKEI(8) = GOKEI(8) + CInt(iPDT2.Rows(I01).Item("犠飛").ToString)
                If iPDT2.Rows(I01).Item("暴投").ToString <> "0" Then GOKEI(9) = GOKEI(9) + CInt(iPDT2.Rows(I01).Item("暴投").ToString)
                If iPDT2.Rows(I01).Item("失点").ToString <> "0" Then GOKEI(10) = GOKEI(10) + CInt(iPDT2.Rows(I01).Item("失点").ToString)
                If iPDT2.Rows(I01).Item("自責点").ToString <> "0" Then GOKEI(11) = GOKEI(11) + CInt(iPDT2.Rows(I01).Item("自責点").ToString)
                If iPDT2.Rows(I01).Item("投球回数").ToString <> "0" Then GOKEI(12) = GOKEI(12) + CInt(iPDT2.Rows(I01).Item("投球回数").ToString)
                If iPDT2.Rows(I01).Item("投球回2").ToString <> "0" Then GOKEI(13) = GOKEI(13) + CInt(iPDT2.Rows(I01).Item("投球回2").ToString)
            Next
            ' The same carry of thirds into whole innings, using Floor and Mod 3.
            GOKEI(12) = GOKEI(12) + CInt(Math.Floor(GOKEI(13) / 3))
            GOKEI(13) = GOKEI(13) Mod 3
            ' Totals are written in the heading order, as for the first team.
            wb.Worksheets(0).Cells("G" & iGYO).Formula = "合計"
            wb.Worksheets(0).Cells("H" & iGYO).Formula = GOKEI(12).ToString
            wb.Worksheets(0).Cells("I" & iGYO).Formula = GOKEI(13).ToString
            wb.Worksheets(0).Cells("J" & iGYO).Formula = GOKEI(0).ToString
            wb.Worksheets(0).Cells("K" & iGYO).Formula = GOKEI(1).ToString
            wb.Worksheets(0).Cells("L" & iGYO).Formula = GOKEI(10).ToString
            wb.Worksheets(0).Cells("M" & iGYO).Formula = GOKEI(11).ToString
            wb.Worksheets(0).Cells("N" & iGYO).Formula = GOKEI(7).ToString
            wb.Worksheets(0).Cells("O" & iGYO).Formula = GOKEI(8).ToString
            wb.Worksheets(0).Cells("P" & iGYO).Formula = GOKEI(5).ToString
            wb.Worksheets(0).Cells("Q" & iGYO).Formula = GOKEI(4).ToString
            wb.Worksheets(0).Cells("R" & iGYO).Formula = GOKEI(3).ToString
            wb.Worksheets(0).Cells("S" & iGYO).Formula = GOKEI(2).ToString
            wb.Worksheets(0).Cells("T" & iGYO).Formula = GOKEI(9).ToString
            wb.Worksheets(0).Cells("U" & iGYO).Formula = GOKEI(6).ToString
            wb.Worksheets(0).Cells("V" & iGYO).Formula = "-"

            'シート名
            worksheet.Name = "【" & DateTime.Now.ToString("yyyyMMdd") & "】"
            ' Saves as .xlsx to the path from the dialog; just before this, the sheet was renamed
            ' to the current date (yyyyMMdd) in brackets.
            wb.SaveAs(iFileName, SpreadsheetGear.FileFormat.OpenXMLWorkbook)

            ' After saving, starts Excel through COM interop, makes it visible and opens the file
            ' just written. The SpreadsheetGear workbook and the Excel instance are independent of
            ' each other.
            Dim ExcelApp1 As Excel.Application
            Dim BooksObj1 As Excel.Workbooks
            ExcelApp1 = New Excel.Application
            BooksObj1 = ExcelApp1.Workbooks
            ExcelApp1.Visible = True

            BooksObj1.Open(iFileName)
        Catch ex As Exception
            ' Shows the exception text as an information message. BorderOutExcel then returns
            ' normally, so PrintReport cannot tell this case from a successful export.
            MsgBox(ex.Message.ToString, MsgBoxStyle.Information)
        End Try
    End Sub
    ''' <summary>
    ''' 保存ダイアログ
    ''' </summary>
    ''' <param name="pFileName"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function SaveFileDialog(ByRef pFileName As String) As Boolean
        ' res stays False unless the user confirms. pFileName changes only on OK, so after a
        ' cancel the caller still holds its default name.
        Dim res As Boolean = False
        'クラスをインスタンス化する
        Dim sfd As New System.Windows.Forms.SaveFileDialog()
        ' The dialog opens with the caller's name as the suggested file name and offers only .xlsx
        ' files in its filter.
        sfd.Title = "ファイルの保存"

        sfd.FileName = pFileName
        'フィルタ
        sfd.Filter = "Microsoft Excelﾌｧｲﾙ(*.xlsx)|*.xlsx;*.XLSX"
        sfd.FilterIndex = 2
        '前回のフォルダを復元する
        sfd.RestoreDirectory = True
        'ヘルプボタンを表示しない
        sfd.ShowHelp = False
        '既に同じ名前のファイルがあれば警告メッセージを表示
        sfd.OverwritePrompt = True
        '存在しないパス名が指定された場合警告メッセージを表示する
        sfd.CheckPathExists = True

        'ダイアログを表示する
        If sfd.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' On OK the full chosen path replaces the suggested name through the ByRef parameter.
            res = True
            pFileName = sfd.FileName
        Else
            res = False
        End If

        ' The dialog is disposed on both outcomes before the result is returned.
        sfd.Dispose()
        Return res
    End Function
    ''' <summary>
    ''' 罫線関数（縦方向）
    ''' </summary>
    ''' <param name="workbookSet">ワークブックセット</param>
    ''' <param name="workbook">ワークブック</param>
    ''' <param name="worksheet">ワークシート </param>
    ''' <param name="cells">セル範囲</param>
    ''' <param name="iGYO_START">行開始</param>
    ''' <param name="iGYO_END">行終了</param>
    ''' <param name="iRETSU_START">列開始</param>
    ''' <param name="iRETSU_END">列終了</param>
    ''' <remarks></remarks>
    Private Sub BORDER_LINE_TATE(ByRef workbookSet As SpreadsheetGear.IWorkbookSet, ByRef workbook As SpreadsheetGear.IWorkbook, _
                                    ByRef worksheet As SpreadsheetGear.IWorksheet, ByRef cells As SpreadsheetGear.IRange, _
                                    ByVal iGYO_START As Integer, ByVal iGYO_END As Integer, _
                                    ByVal iRETSU_START As Integer, ByVal iRETSU_END As Integer)
        ' Holds the border chosen for the current column; it starts as Nothing.
        Dim Bord As SpreadsheetGear.IBorder = Nothing
        ' Maps each column number to its letter (1 = A … 33 = AG) and takes that column's left
        ' edge over rows iGYO_START to iGYO_END. Start and end are inclusive, so 6 to 23 draws
        ' rules to the left of F through W. Column numbers must stay within 1 to 33.
        For J As Integer = iRETSU_START To iRETSU_END
            Select Case J
                Case 1
                    Bord = cells("A" & iGYO_START & ":A" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 2
                    Bord = cells("B" & iGYO_START & ":B" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 3
                    Bord = cells("C" & iGYO_START & ":C" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 4
                    Bord = cells("D" & iGYO_START & ":D" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 5
                    Bord = cells("E" & iGYO_START & ":E" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 6
                    Bord = cells("F" & iGYO_START & ":F" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 7
                    Bord = cells("G" & iGYO_START & ":G" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 8
                    Bord = cells("H" & iGYO_START & ":H" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 9
                    Bord = cells("I" & iGYO_START & ":I" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 10
                    Bord = cells("J" & iGYO_START & ":J" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 11
                    Bord = cells("K" & iGYO_START & ":K" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 12
                    Bord = cells("L" & iGYO_START & ":L" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 13
                    Bord = cells("M" & iGYO_START & ":M" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 14
                    Bord = cells("N" & iGYO_START & ":N" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 15
                    Bord = cells("O" & iGYO_START & ":O" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 16
                    Bord = cells("P" & iGYO_START & ":P" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 17
                    Bord = cells("Q" & iGYO_START & ":Q" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 18
                    Bord = cells("R" & iGYO_START & ":R" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 19
                    Bord = cells("S" & iGYO_START & ":S" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 20
                    Bord = cells("T" & iGYO_START & ":T" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 21
                    Bord = cells("U" & iGYO_START & ":U" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 22
                    Bord = cells("V" & iGYO_START & ":V" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 23
                    Bord = cells("W" & iGYO_START & ":W" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 24
                    Bord = cells("X" & iGYO_START & ":X" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 25
                    Bord = cells("Y" & iGYO_START & ":Y" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 26
                    Bord = cells("Z" & iGYO_START & ":Z" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 27
                    Bord = cells("AA" & iGYO_START & ":AA" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 28
                    Bord = cells("AB" & iGYO_START & ":AB" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 29
                    Bord = cells("AC" & iGYO_START & ":AC" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 30
                    Bord = cells("AD" & iGYO_START & ":AD" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 31
                    Bord = cells("AE" & iGYO_START & ":AE" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 32
                    Bord = cells("AF" & iGYO_START & ":AF" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
                Case 33
                    Bord = cells("AG" & iGYO_START & ":AG" & iGYO_END).Borders(SpreadsheetGear.BordersIndex.EdgeLeft)
            End Select
            ' Each edge is a continuous hairline, the same style the caller uses for the
            ' horizontal lines.
            Bord.LineStyle = SpreadsheetGear.LineStyle.Continuous
            Bord.Weight = SpreadsheetGear.BorderWeight.Hairline
        Next
    End Sub

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        If Not Me.disposedValue Then
        End If
        ' Sets the flag on every call, so repeated Dispose calls leave it True and change nothing
        ' further.
        Me.disposedValue = True
    End Sub

    ''' <summary>
    ''' Public IDisposable entry point: calls the overridable Dispose(True) and then suppresses
    ''' finalization for this instance, following the standard dispose pattern.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
End Class
