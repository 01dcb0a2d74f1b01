' Loads and totals the batter and pitcher records of one game for the team chosen in cmb01, and
' fills in player details picked from the SBP001 dialog. A change of team in cmb01 moves the body
' on and calls header verification. Header_Verifing then fetches both record sets through
' SBE006BService using the form's _GameNo, imports them into spd03 and spd04 (or empties each to
' one new row), and recomputes their footers. SetGokeiBatter and SetGokeiPitcher must run after
' the rows are in place: they sum row cells into footer row 0 and copy one row of spd02 or spd01
' into footer row 1, choosing that row by comparing the team with _TeamNoS. The cell click and key
' handlers edit single rows and do not recompute the footers themselves.
Imports NC.Fx.Service
Imports NC.Fx.Service.ServiceHost
Imports NC.Fx.Windows.Forms.FxSpread
Partial Public Class SBE006B
    Inherits NCCommonLib.AbsInputForm


    ''' <summary>
    ''' Runs only while the combo is enabled, so a selection change made while it is disabled
    ''' neither moves the body nor calls header verification.
    ''' </summary>
    Private Sub cmb01_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmb01.SelectedIndexChanged
        If cmb01.Enabled Then
            Me.Bodys.MoveNext()
            Header.VerifyNoValidation(NC.Fx.Windows.Forms.FxBodyMoveEventArgs.Empty)
        End If
    End Sub

    ''' <summary>
    ''' Rejects the header when no team is selected (SelectedIndex -1), setting message E0063 on the
    ''' combo and cancelling; otherwise it reloads both record spreads for the selected team. The
    ''' team code is read with Integer.Parse from the selected value, so a non-numeric value would
    ''' throw before any loading.
    ''' </summary>
    Private Sub Header_Verifing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Header.Verifing
        ' Errors on spd01 and spd02 are cleared first so marks from an earlier check do not stay
        ' on the grids after this verification.
        spd01.ClearError()
        spd01.Focus()
        spd02.ClearError()
        spd02.Focus()
        If cmb01.SelectedIndex = -1 Then
            cmb01.SetError(Me.MessageProvider("E0063"))
            e.Cancel = True
        Else

            '入力されたチームコード
            Dim secInt As Integer = Integer.Parse(cmb01.SelectedValue.ToString)

            ' Redrawing of both record spreads is suspended while rows are imported and footers
            ' recomputed, and it is turned back on at the end of this branch.
            spd03.AutoRedraw = False
            spd04.AutoRedraw = False

            'マスタ呼び出し
            Dim dtRecord As New DataTable

            '打者記録
            Using svcClient As New SBE006BService

                ' The third argument selects the record kind, 1 here for batters and 2 below for
                ' pitchers; each call uses its own service client, disposed by the Using block.
                dtRecord = svcClient.GetPlayerRecord(_GameNo, secInt, 1)

            End Using

            ' A Nothing or empty result resets the spread to a single new row rather than leaving
            ' the previous team's rows in place.
            If Not dtRecord Is Nothing AndAlso dtRecord.Rows.Count > 0 Then
                Me.spd03.MappingProvider("BATTER_REC").Import(dtRecord)
            Else
                Me.spd03.Clear()
                Me.RowAddButton_Click(spd03)
            End If
            '合計のセット
            Call SetGokeiBatter()

            '投手記録
            Using svcClient As New SBE006BService

                dtRecord = svcClient.GetPlayerRecord(_GameNo, secInt, 2)

            End Using

            If Not dtRecord Is Nothing AndAlso dtRecord.Rows.Count > 0 Then
                Me.spd04.MappingProvider("PITCHER_REC").Import(dtRecord)
            Else
                ' With no pitcher rows, setDefaultValue runs only after the new row exists and
                ' before the totals are summed.
                Me.spd04.Clear()
                Me.RowAddButton_Click(spd04)
                Call setDefaultValue()
            End If
            '合計のセット
            Call SetGokeiPitcher()

            '活性設定
            If tab01.SelectedTab Is TabPage1 Then
                ' The selection goes to cell (2,1) of the spread on the visible tab; focus passes
                ' through a button before returning to the spread, so the spread gets focus anew
                ' even if it already held it.
                spd03.Select(2, 1)
                btnBack.Focus()
                spd03.Focus()
            Else
                spd04.Select(2, 1)
                btn03.Focus()
                spd04.Focus()
            End If

            ' Redraw is restored only after both footers and the selection have been set.
            spd03.AutoRedraw = True
            spd04.AutoRedraw = True

        End If

    End Sub

    ''' <summary>
    ''' Sums batter columns COL1 to COL3 and COL11 to COL26 over every record of spd03 into footer
    ''' row 0, then copies the selected team's row of spd02 into footer row 1. Blank cell text is
    ''' skipped, while any other non-integer text makes Integer.Parse throw. The counters start at 0
    ''' because an Integer set to Nothing is zero.
    ''' </summary>
    Private Sub SetGokeiBatter()

        Dim data0 As Integer = Nothing
        Dim rbi As Integer = Nothing
        Dim data2 As Integer = Nothing
        Dim data3 As Integer = Nothing
        Dim data4 As Integer = Nothing
        Dim data5 As Integer = Nothing
        Dim data6 As Integer = Nothing
        Dim data7 As Integer = Nothing
        Dim data8 As Integer = Nothing
        Dim data9 As Integer = Nothing
        Dim data10 As Integer = Nothing
        Dim data11 As Integer = Nothing
        Dim data12 As Integer = Nothing
        Dim data13 As Integer = Nothing
        Dim data14 As Integer = Nothing
        Dim data15 As Integer = Nothing
        Dim data16 As Integer = Nothing
        Dim data17 As Integer = Nothing
        Dim data18 As Integer = Nothing

        '合計をセット
        Dim Par1 As String = "0"
        Dim Par2 As String = "0"
        Dim Par3 As String = "0"
        Dim Par4 As String = "0"
        Dim Par5 As String = "0"
        Dim Par6 As String = "0"
        Dim Par7 As String = "0"
        Dim Par8 As String = "0"
        Dim Par9 As String = "0"
        Dim Par10 As String = "0"
        Dim Par11 As String = "0"
        Dim Par12 As String = "0"
        Dim Par13 As String = "0"
        Dim Par14 As String = "0"
        Dim Par15 As String = "0"
        Dim Par16 As String = "0"
        Dim Par17 As String = "0"
        Dim Par18 As String = "0"
        Dim Par19 As String = "0"

        ' A RecordCount of 0 skips the loop and leaves every footer total at 0.
        For i = 0 To spd03.RecordCount - 1

            Par1 = spd03.Cells(i, "COL1").Value.ToString()
            If String.IsNullOrEmpty(Par1) = False Then data0 += Integer.Parse(Par1)

            Par2 = spd03.Cells(i, "COL2").Value.ToString()
            If String.IsNullOrEmpty(Par2) = False Then rbi += Integer.Parse(Par2)

            Par3 = spd03.Cells(i, "COL3").Value.ToString()
            If String.IsNullOrEmpty(Par3) = False Then data2 += Integer.Parse(Par3)

            Par4 = spd03.Cells(i, "COL11").Value.ToString()
            If String.IsNullOrEmpty(Par4) = False Then data3 += Integer.Parse(Par4)

            Par5 = spd03.Cells(i, "COL12").Value.ToString()
            If String.IsNullOrEmpty(Par5) = False Then data4 += Integer.Parse(Par5)

            Par6 = spd03.Cells(i, "COL13").Value.ToString()
            If String.IsNullOrEmpty(Par6) = False Then data5 += Integer.Parse(Par6)

            Par7 = spd03.Cells(i, "COL14").Value.ToString()
            If String.IsNullOrEmpty(Par7) = False Then data6 += Integer.Parse(Par7)

            Par8 = spd03.Cells(i, "COL15").Value.ToString()
            If String.IsNullOrEmpty(Par8) = False Then data7 += Integer.Parse(Par8)

            Par9 = spd03.Cells(i, "COL16").Value.ToString()
            If String.IsNullOrEmpty(Par9) = False Then data8 += Integer.Parse(Par9)

            Par10 = spd03.Cells(i, "COL17").Value.ToString()
            If String.IsNullOrEmpty(Par10) = False Then data9 += Integer.Parse(Par10)

            Par11 = spd03.Cells(i, "COL18").Value.ToString()
            If String.IsNullOrEmpty(Par11) = False Then data10 += Integer.Parse(Par11)

            Par12 = spd03.Cells(i, "COL19").Value.ToString()
            If String.IsNullOrEmpty(Par12) = False Then data11 += Integer.Parse(Par12)

            Par13 = spd03.Cells(i, "COL20").Value.ToString()
            If String.IsNullOrEmpty(Par13) = False Then data12 += Integer.Parse(Par13)

            Par14 = spd03.Cells(i, "COL21").Value.ToString()
            If String.IsNullOrEmpty(Par14) = False Then data13 += Integer.Parse(Par14)

            Par15 = spd03.Cells(i, "COL22").Value.ToString()
            If String.IsNullOrEmpty(Par15) = False Then
                ' Integer.Parse cannot read a decimal point, so the exact text 0.00 in COL22 is
                ' turned into 0 before parsing; only that text is converted.
                If Par15 = "0.00" Then Par15 = "0"
                data14 += Integer.Parse(Par15)
            End If

            Par16 = spd03.Cells(i, "COL23").Value.ToString()
            If String.IsNullOrEmpty(Par16) = False Then data15 += Integer.Parse(Par16)

            Par17 = spd03.Cells(i, "COL24").Value.ToString()
            If String.IsNullOrEmpty(Par17) = False Then data16 += Integer.Parse(Par17)

            Par18 = spd03.Cells(i, "COL25").Value.ToString()
            If String.IsNullOrEmpty(Par18) = False Then data17 += Integer.Parse(Par18)


            Par19 = spd03.Cells(i, "COL26").Value.ToString()
            If String.IsNullOrEmpty(Par19) = False Then data18 += Integer.Parse(Par19)

        Next

        ' COL1 to COL3 keep footer columns 1 to 3, and from COL11 each column shifts right by one
        ' (COL11 to 12 through COL20 to 21). The last group is reordered: COL23 and COL24 go to 22
        ' and 23, COL22 to 24, COL21 to 25, and COL25 and COL26 to 26 and 27.
        With spd03
            .FooterCells(0, 1).Value = data0
            .FooterCells(0, 2).Value = rbi
            .FooterCells(0, 3).Value = data2
            .FooterCells(0, 12).Value = data3
            .FooterCells(0, 13).Value = data4
            .FooterCells(0, 14).Value = data5
            .FooterCells(0, 15).Value = data6
            .FooterCells(0, 16).Value = data7
            .FooterCells(0, 17).Value = data8
            .FooterCells(0, 18).Value = data9
            .FooterCells(0, 19).Value = data10
            .FooterCells(0, 20).Value = data11
            .FooterCells(0, 21).Value = data12
            .FooterCells(0, 22).Value = data15
            .FooterCells(0, 23).Value = data16
            .FooterCells(0, 24).Value = data14
            .FooterCells(0, 25).Value = data13
            .FooterCells(0, 26).Value = data17
            .FooterCells(0, 27).Value = data18

            ' spd02 row 2 is used by default and row 3 when the selected team value, compared as
            ' text, equals _TeamNoS; for example, if both are 5, row 3 is copied.
            Dim no As Integer = 2
            If cmb01.SelectedValue.ToString = _TeamNoS.ToString Then
                no = 3
            End If

            ' spd02 columns 3 to 11 fill footer columns 12 to 15 and 17 to 21, leaving 16, 22 and
            ' 23 unset. Columns 13 and 12 go to 24 and 25 in that crossed order, matching row 0,
            ' where COL22 and COL21 sit at 24 and 25.
            .FooterCells(1, 12).Value = spd02.Cells(no, 3).Value.ToString
            .FooterCells(1, 13).Value = spd02.Cells(no, 4).Value.ToString
            .FooterCells(1, 14).Value = spd02.Cells(no, 5).Value.ToString
            .FooterCells(1, 15).Value = spd02.Cells(no, 6).Value.ToString
            .FooterCells(1, 17).Value = spd02.Cells(no, 7).Value.ToString
            .FooterCells(1, 18).Value = spd02.Cells(no, 8).Value.ToString
            .FooterCells(1, 19).Value = spd02.Cells(no, 9).Value.ToString
            .FooterCells(1, 20).Value = spd02.Cells(no, 10).Value.ToString
            .FooterCells(1, 21).Value = spd02.Cells(no, 11).Value.ToString
            .FooterCells(1, 24).Value = spd02.Cells(no, 13).Value.ToString
            .FooterCells(1, 25).Value = spd02.Cells(no, 12).Value.ToString

        End With

    End Sub

    ''' <summary>
    ''' Writes a per-row rate into COL23 of spd04 and sums pitcher columns COL4 to COL20 into footer
    ''' row 0, with the footer rate recomputed from the totals. It then copies the selected team's
    ''' row of spd01 into footer row 1.
    ''' </summary>
    Private Sub SetGokeiPitcher()

        Dim Data4 As Integer = Nothing
        Dim Data5 As Integer = Nothing
        Dim Data6 As Integer = Nothing
        Dim Data7 As Integer = Nothing
        Dim Data8 As Integer = Nothing
        Dim Data9 As Integer = Nothing
        Dim Data10 As Integer = Nothing
        Dim Data11 As Integer = Nothing
        Dim Data12 As Integer = Nothing
        Dim Data13 As Integer = Nothing
        Dim Data14 As Integer = Nothing
        Dim Data15 As Integer = Nothing
        Dim Data16 As Integer = Nothing
        Dim Data17 As Integer = Nothing
        Dim Data18 As Integer = Nothing
        Dim Data19 As Integer = Nothing
        Dim Data20 As Integer = Nothing
        Dim Data23 As Double = Nothing

        Dim Par1 As String = "0"
        Dim Par2 As String = "0"
        Dim Par3 As String = "0"
        Dim Par4 As String = "0"
        Dim Par5 As String = "0"
        Dim Par6 As String = "0"
        Dim Par7 As String = "0"
        Dim Par8 As String = "0"
        Dim Par9 As String = "0"
        Dim Par10 As String = "0"
        Dim Par11 As String = "0"
        Dim Par12 As String = "0"
        Dim Par13 As String = "0"
        Dim Par14 As String = "0"
        Dim Par15 As String = "0"
        Dim Par16 As String = "0"
        Dim Par17 As String = "0"
        Dim Par18 As String = "0"
        Dim Par19 As String = "0"

        Dim CalcDaita As Integer = 0
        Dim CalcKan As Integer = 0
        Dim CalcdaitProd As Integer = 0
        Dim pie As Double

        For i = 0 To spd04.RecordCount - 1

            ' The three inputs are reset for each row, so a blank cell counts as 0 instead of
            ' carrying over the previous row's value.
            CalcDaita = 0
            CalcKan = 0
            CalcdaitProd = 0

            If String.IsNullOrEmpty(spd04.Cells(i, "COL4").Value.ToString()) = False Then CalcDaita = Integer.Parse(spd04.Cells(i, "COL4").Value.ToString())
            If String.IsNullOrEmpty(spd04.Cells(i, "COL5").Value.ToString()) = False Then CalcKan = Integer.Parse(spd04.Cells(i, "COL5").Value.ToString())
            If String.IsNullOrEmpty(spd04.Cells(i, "COL10").Value.ToString()) = False Then CalcdaitProd = Integer.Parse(spd04.Cells(i, "COL10").Value.ToString())

            '防御率
            If (CalcDaita = 0 AndAlso CalcKan = 0) And CalcdaitProd <> 0 Then
                ' With COL4 and COL5 both 0 the rate cannot be divided out: a nonzero COL10 shows
                ' ∞ and a zero COL10 shows －.
                spd04.Cells(i, "COL23").Value = "∞"
            ElseIf (CalcDaita = 0 AndAlso CalcKan = 0) And CalcdaitProd = 0 Then
                spd04.Cells(i, "COL23").Value = "－"
            Else
                ' The formula reduces to COL10 × 7 ÷ (COL4 + COL5 ÷ 3), with COL5 counted in
                ' thirds through floating division. Example: COL4 = 4, COL5 = 2, COL10 = 1 gives
                ' 21 ÷ ((4 + 2/3) × 3) = 21 ÷ 14 = 1.5, shown as 1.50.
                pie = CalcdaitProd * 7 * 3 / ((CalcDaita + CalcKan / 3) * 3)
                spd04.Cells(i, "COL23").Value = pie.ToString("0.00")
            End If

            Par1 = spd04.Cells(i, "COL4").Value.ToString()
            If String.IsNullOrEmpty(Par1) = False Then Data4 += Integer.Parse(Par1)

            Par2 = spd04.Cells(i, "COL5").Value.ToString()
            If String.IsNullOrEmpty(Par2) = False Then Data5 += Integer.Parse(Par2)

            Par3 = spd04.Cells(i, "COL6").Value.ToString()
            If String.IsNullOrEmpty(Par3) = False Then Data6 += Integer.Parse(Par3)

            Par4 = spd04.Cells(i, "COL7").Value.ToString()
            If String.IsNullOrEmpty(Par4) = False Then Data7 += Integer.Parse(Par4)

            Par5 = spd04.Cells(i, "COL8").Value.ToString()
            If String.IsNullOrEmpty(Par5) = False Then Data8 += Integer.Parse(Par5)

            Par6 = spd04.Cells(i, "COL9").Value.ToString()
            If String.IsNullOrEmpty(Par6) = False Then Data9 += Integer.Parse(Par6)

            Par7 = spd04.Cells(i, "COL10").Value.ToString()
            If String.IsNullOrEmpty(Par7) = False Then Data10 += Integer.Parse(Par7)

            Par8 = spd04.Cells(i, "COL11").Value.ToString()
            If String.IsNullOrEmpty(Par8) = False Then Data11 += Integer.Parse(Par8)

            Par9 = spd04.Cells(i, "COL12").Value.ToString()
            If String.IsNullOrEmpty(Par9) = False Then Data12 += Integer.Parse(Par9)

            Par10 = spd04.Cells(i, "COL13").Value.ToString()
            If String.IsNullOrEmpty(Par10) = False Then Data13 += Integer.Parse(Par10)

            Par11 = spd04.Cells(i, "COL14").Value.ToString()
            If String.IsNullOrEmpty(Par11) = False Then Data14 += Integer.Parse(Par11)

            Par12 = spd04.Cells(i, "COL15").Value.ToString()
            If String.IsNullOrEmpty(Par12) = False Then Data15 += Integer.Parse(Par12)

            Par13 = spd04.Cells(i, "COL16").Value.ToString()
            If String.IsNullOrEmpty(Par13) = False Then Data16 += Integer.Parse(Par13)

            Par14 = spd04.Cells(i, "COL17").Value.ToString()
            If String.IsNullOrEmpty(Par14) = False Then Data17 += Integer.Parse(Par14)

            Par15 = spd04.Cells(i, "COL18").Value.ToString()
            If String.IsNullOrEmpty(Par15) = False Then Data18 += Integer.Parse(Par15)

            Par16 = spd04.Cells(i, "COL19").Value.ToString()
            If String.IsNullOrEmpty(Par16) = False Then Data19 += Integer.Parse(Par16)

            Par17 = spd04.Cells(i, "COL20").Value.ToString()
            If String.IsNullOrEmpty(Par17) = False Then Data20 += Integer.Parse(Par17)

            ' The rate text written above is read back, and the ∞ and － marks are turned into 0.00
            ' so that Double.Parse can read them.
            Par18 = spd04.Cells(i, "COL23").Value.ToString()
            If String.IsNullOrEmpty(Par18) = False Then
                If Par18 = "∞" Then
                    Par18 = "0.00"
                ElseIf Par18 = "－" Then
                    Par18 = "0.00"
                End If
                Data23 += Double.Parse(Par18)
            End If

        Next

        '防御率合計
        If Data4 + Data5 / 3 <> 0 Then
            ' The footer rate uses the same formula on the column totals and is rounded to two
            ' decimals through text, so it replaces the sum of the row rates; zero totals give
            ' 0.00 instead of dividing by zero. Example: totals COL4 = 6, COL5 = 0, COL10 = 3 give
            ' 63 ÷ 18 = 3.50.
            pie = Data10 * 7 * 3 / ((Data4 + Data5 / 3) * 3)
            Data23 = Double.Parse(pie.ToString("0.00"))
        Else
            Data23 = Double.Parse("0.00")
        End If

        With spd04
            ' The COL5 total is carried into whole units: integer division adds each full three to
            ' the COL4 total, and Mod keeps the remainder. Example: a COL4 total of 7 and a COL5
            ' total of 5 show 8 and 2.
            .FooterCells(0, 5).Value = Data4 + Data5 \ 3
            .FooterCells(0, 6).Value = Data5 Mod 3
            .FooterCells(0, 7).Value = Data6
            .FooterCells(0, 8).Value = Data7
            .FooterCells(0, 9).Value = Data8
            .FooterCells(0, 10).Value = Data9
            .FooterCells(0, 11).Value = Data10
            .FooterCells(0, 12).Value = Data11
            .FooterCells(0, 13).Value = Data12
            .FooterCells(0, 14).Value = Data13
            .FooterCells(0, 15).Value = Data14
            .FooterCells(0, 16).Value = Data15
            .FooterCells(0, 17).Value = Data16
            .FooterCells(0, 18).Value = Data17
            .FooterCells(0, 19).Value = Data18
            .FooterCells(0, 20).Value = Data19
            .FooterCells(0, 21).Value = Data20
            .FooterCells(0, 24).Value = Data23.ToString("0.00")

            ' Uses the same row choice as the batter footer: spd01 row 3 for a team equal to
            ' _TeamNoS, otherwise row 2. spd01 columns 2 to 12 fill footer columns 7 to 10, 12 to
            ' 17 and 20.
            Dim no As Integer = 2
            If cmb01.SelectedValue.ToString = _TeamNoS.ToString Then
                no = 3
            End If

            .FooterCells(1, 7).Value = spd01.Cells(no, 2).Value.ToString
            .FooterCells(1, 8).Value = spd01.Cells(no, 3).Value.ToString
            .FooterCells(1, 9).Value = spd01.Cells(no, 4).Value.ToString
            .FooterCells(1, 10).Value = spd01.Cells(no, 5).Value.ToString
            .FooterCells(1, 12).Value = spd01.Cells(no, 6).Value.ToString
            .FooterCells(1, 13).Value = spd01.Cells(no, 7).Value.ToString
            .FooterCells(1, 14).Value = spd01.Cells(no, 8).Value.ToString
            .FooterCells(1, 15).Value = spd01.Cells(no, 9).Value.ToString
            .FooterCells(1, 16).Value = spd01.Cells(no, 10).Value.ToString
            .FooterCells(1, 17).Value = spd01.Cells(no, 11).Value.ToString
            .FooterCells(1, 20).Value = spd01.Cells(no, 12).Value.ToString

        End With

    End Sub

    ''' <summary>
    ''' Only clicks in column 11 open the SBP001 dialog, built with the selected team value; a
    ''' Nothing ReturnValue leaves the row unchanged.
    ''' </summary>
    Private Sub spd03_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd03.CellClick

        If e.Column <> 11 Then Return

        Using oframe As New SBP001(cmb01.SelectedValue.ToString)
            oframe.ShowDialog(Me)

            If Not oframe.ReturnValue Is Nothing Then

                ' ReturnValue is cast with DirectCast, so it must be a DataRow carrying the 打方,
                ' 選手名, 背番号 and 通算成績番号 columns.
                Dim dr As DataRow = DirectCast(oframe.ReturnValue, DataRow)

                With spd03
                    '打者/打方
                    If Trim(spd03.Cells(e.Row, 4).Value.ToString) Is Nothing OrElse Trim(spd03.Cells(e.Row, 4).Value.ToString) Is String.Empty Then
                        ' Column 4 is written only when it is blank, so a value already entered is
                        ' kept; every R is removed from the 打方 text before it is written.
                        spd03.Cells(e.Row, 4).Value = dr.Item("打方").ToString.Replace("R", "")
                    End If

                    ' 選手名, 背番号 and 通算成績番号 go to columns 9, 10 and 28, overwriting any earlier
                    ' pick, and the selection then moves to column 12.
                    .Cells(e.Row, 9).Value = dr.Item("選手名").ToString
                    .Cells(e.Row, 10).Value = dr.Item("背番号").ToString
                    .Cells(e.Row, 28).Value = dr.Item("通算成績番号").ToString

                    .Select(e.Row, 12)

                    If Not spd03.Cells(e.Row, 4).Value.ToString = dr.Item("打方").ToString.Replace("R", "") Then Return

                End With

            End If
        End Using

    End Sub

    ''' <summary>
    ''' Follows the same dialog flow for pitchers, triggered only from column 3: 背番号, 選手名 and 通算成績番号
    ''' go to columns 2, 4 and 25, and the selection moves to column 5. Unlike the batter spread,
    ''' column 4 here is overwritten every time.
    ''' </summary>
    Private Sub spd04_CellClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd04.CellClick

        If e.Column <> 3 Then Return

        Using oframe As New SBP001(cmb01.SelectedValue.ToString)

            oframe.ShowDialog(Me)

            If Not oframe.ReturnValue Is Nothing Then

                Dim dr As DataRow = DirectCast(oframe.ReturnValue, DataRow)

                With spd04
                    .Cells(e.Row, 2).Value = dr.Item("背番号").ToString

                    .Cells(e.Row, 4).Value = dr.Item("選手名").ToString
                    .Cells(e.Row, 25).Value = dr.Item("通算成績番号").ToString

                    .Select(e.Row, 5)
                End With

            End If
        End Using

    End Sub

    '''<summary>
    '''スプレッドＣＥＬＬ　ＫＥＹ挙動前処理
    '''</summary>
    '''<param name="sender">呼出し元</param>
    '''<param name="e">ｽﾌﾟﾚｯﾄﾞCELL情報</param>
    '''<remarks>
    '''</remarks>
    Private Sub spd03_CellKeyPressBefore(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd03.CellKeyPressBefore


        ' Enter in column 29 on the last row appends a row through RowAddButton_Click and cancels
        ' the key; on other rows or columns the key is left to the spread.
        If e.Column = 29 AndAlso e.KeyData = System.Windows.Forms.Keys.Enter AndAlso spd03.Rows.Count - 1 = e.Row Then
            Me.RowAddButton_Click(spd03)
            e.Cancel = True
        End If
    End Sub


End Class
