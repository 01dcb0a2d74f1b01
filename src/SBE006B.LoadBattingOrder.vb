' Holds three handlers of the SBE006B input form: copying default values into the spd04 grid,
' loading a batting order into the spd03 grid, and toggling the placement of pnl03. The
' batting-order load runs in a fixed order: it checks that spd03 holds no player names, fetches
' game info to set _GameDate, fetches the batting order for the team chosen in cmb01, then builds,
' filters and imports rows. _GameNo, _GameDate and the team number fields are shared with other
' parts of the class, and HENKO with the MOTO_ and HENKO_ fields holds the panel state.
Imports NC.Fx.Utilities
Imports NC.Fx.Windows.Forms

Partial Public Class SBE006B

    Inherits NCCommonLib.AbsInputForm

    'ゲーム番号
    '試合日
    '元に戻す場合の座標
    '変更した場合の座標
    '元に戻す場合の幅
    '変更した場合の幅
    '変更ボタンを１度でも押したかどうか

    ' --------------------------------------------------------------
    ' 処理概要：攻撃チーム選択に応じたデフォルト値設定
    ' 　　　　：（背番号、選手名、守備位置）
    ' 引数　　：なし
    ' 戻り値　：なし
    ' --------------------------------------------------------------
    Private Sub setDefaultValue()

        '表示行
        Dim dispRow As Integer = 0

        ' 先攻が選択されている場合？
        Select Case Me.cmb01.SelectedIndex
            ' Index 0 copies from spd01 row 3 and index 1 from row 2; any other index, such as -1
            ' with nothing selected, leaves dispRow at 0, so row 0 is copied.
            Case 0
                dispRow = 3
            Case 1
                dispRow = 2
        End Select

        ' spd01 columns 2 to 5 go to spd04 columns 7 to 10, and columns 6 to 12 go to columns 12
        ' to 17 and 20, all in spd04 row 2; an exception stops the copy silently, leaving the
        ' cells set before it in place.
        Try
            ' 対象行の値をセット
            With Me.spd04
                .Cells(2, 7).Value = Me.spd01.Cells(dispRow, 2).Value
                .Cells(2, 8).Value = Me.spd01.Cells(dispRow, 3).Value
                .Cells(2, 9).Value = Me.spd01.Cells(dispRow, 4).Value
                .Cells(2, 10).Value = Me.spd01.Cells(dispRow, 5).Value
                .Cells(2, 12).Value = Me.spd01.Cells(dispRow, 6).Value
                .Cells(2, 13).Value = Me.spd01.Cells(dispRow, 7).Value
                .Cells(2, 14).Value = Me.spd01.Cells(dispRow, 8).Value
                .Cells(2, 15).Value = Me.spd01.Cells(dispRow, 9).Value
                .Cells(2, 16).Value = Me.spd01.Cells(dispRow, 10).Value
                .Cells(2, 17).Value = Me.spd01.Cells(dispRow, 11).Value
                .Cells(2, 20).Value = Me.spd01.Cells(dispRow, 12).Value
            End With

        Catch ex As Exception
            'エラーは無視
        End Try

    End Sub

        ''' <summary>
        ''' Loads a batting order from SBE006AService into the BATTER_REC mapping of spd03, but only
        ''' while no exported row has a player name.
        ''' </summary>
        Private Sub btnInputDajun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInputDajun.Click

            Dim i As Integer
            Dim dt1 As DataTable
            Dim dv1 As DataView
            Dim dt2 As DataTable

            '試合番号、開催日をセットする
            dt1 = Me.spd03.MappingProvider("BATTER_REC").ExportDataTable()
            If IsNothing(dt1) Then
                Exit Sub
            End If

            If Not IsNothing(dt1) Then
                If dt1.Rows.Count <> 0 Then
                    ' 成績打者の選手名がすでに登録されている場合、
                    ' 打順登録をしない（WordMode防止）
                    For i = 0 To dt1.Rows.Count - 1
                        ' A single row with a non-empty 選手名 shows E0081 and exits before any
                        ' service call, so the grid is left as it was.
                        If dt1.Rows(i)("選手名").ToString() <> "" Then
                            Me.MessageProvider("E0081", "選手名が入力されている明細が存在するため読込できません。").Show()
                            Exit Sub
                        End If
                    Next
                End If
            End If

            'ゲーム情報を取得する
            Dim dt As DataTable = New DataTable
            Using sbe006 As SBE006AService = New SBE006AService
                dt = sbe006.GetGameInfoList(_GameNo)
            End Using

            ' Only the first row of the game info is read, and Integer.Parse throws on text that
            ' is not numeric; the two team numbers are stored but not read in this file.
            _TeamNoS = Integer.Parse(dt.Rows(0)("先攻チーム番号").ToString())
            _TeamNoK = Integer.Parse(dt.Rows(0)("後攻チーム番号").ToString())
            _GameDate = dt.Rows(0)("試合日").ToString()

            '打順データを取得する
            dt2 = New DataTable

            ' The team is chosen by the first two characters of the combo text. Text shorter
            ' than two characters is treated as the second team.
            If cmb01.Text.StartsWith("先攻") Then

                Using SBE006S As SBE006AService = New SBE006AService

                    '先攻　打順を取得
                    dt2 = SBE006S.GetDajyunS(_GameNo, _GameDate)

                End Using

                ' With no batting order found, the message is shown and dt1 is not imported, so
                ' spd03 keeps its content.
                If dt2 Is Nothing OrElse dt2.Rows.Count = 0 Then
                    '取得した値がない場合、エラー
                    Me.MessageProvider("E0081", "打席順(先攻)が登録されておりません。").Show()
                    Exit Sub
                End If

            Else
                '後攻　打順を取得

                Using SBE006K As SBE006AService = New SBE006AService

                    dt2 = SBE006K.GetDajyunK(_GameNo, _GameDate)

                End Using

                If dt2 Is Nothing OrElse dt2.Rows.Count = 0 Then
                    '取得した値がない場合、エラー
                    Me.MessageProvider("E0081", "打席順(後攻)が登録されておりません。").Show()
                    Exit Sub
                End If

            End If

            ' Ten rows are added, one per batting slot, with all counters set to the string "0"
            ' and the extra position columns set to empty.
            For i = 0 To 9
                dt1.Rows.Add(dt1.NewRow)
                'ゼロをセットする項目
                dt1.Rows(i)("補殺") = "0"
                dt1.Rows(i)("刺殺") = "0"
                dt1.Rows(i)("失策") = "0"

                dt1.Rows(i)("左") = ""
                dt1.Rows(i)("位置2") = ""
                dt1.Rows(i)("位置3") = ""
                dt1.Rows(i)("位置END") = ""

                '通算成績の成績情報をセット
                dt1.Rows(i)("打席数") = "0"
                dt1.Rows(i)("打数") = "0"
                dt1.Rows(i)("安打") = "0"
                dt1.Rows(i)("得点") = "0"
                dt1.Rows(i)("打点") = "0"
                dt1.Rows(i)("犠牲打バント") = "0"
                dt1.Rows(i)("犠牲打フライ") = "0"
                dt1.Rows(i)("四球") = "0"
                dt1.Rows(i) _
                           ("死球") = "0"
                dt1.Rows(i)("三振") = "0"
                dt1.Rows(i)("本塁打") = "0"
                dt1.Rows(i) _
                            ("打撃妨") = "0"
                dt1.Rows(i) _
                            ("盗塁") = "0"
                dt1.Rows(i) _
               ("残塁") = "0"
                dt1.Rows(i) _
              ("三塁打") = "0"
                dt1.Rows(i) _
            ("二塁打") = "0"
                dt1.Rows(i) _
                                ("通算成績番号") = "0"

                ' 守備位置、背番号、選手名のセット
                dt1.Rows(i)("位置1") = dt2.Rows(0)("位置" & StrConv((i + 1).ToString, VbStrConv.Wide)).ToString()
                dt1.Rows(i)("背番号") = dt2.Rows(0)("背番号" & StrConv((i + 1).ToString, VbStrConv.Wide)).ToString()
                dt1.Rows(i)("選手名") = dt2.Rows(0)("氏名" & StrConv((i + 1).ToString, VbStrConv.Wide)).ToString()
                dt1.Rows(i)("出場試合") = "1"
            Next

            dv1 = dt1.DefaultView
            '2013/09/04 add
            dv1.RowFilter = "TRIM(選手名) <>'' AND TRIM(背番号) <>'' "

            '実体化させる
            dt1 = dv1.ToTable
            Me.spd03.MappingProvider("BATTER_REC").Import(dt1)

            Me.spd03.Focus()
            Me.spd03.AutoRedraw = True

        End Sub

    ''' <summary>
    ''' HENKO records which geometry pnl03 has now, so each click swaps between the MOTO_ and HENKO_
    ''' location and size and flips the flag.
    ''' </summary>
    Private Sub btnDispKei_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDispKei.Click

        If HENKO Then
            Me.pnl03.Location = New Point(MOTO_LocationX, MOTO_LocationY)
            Me.pnl03.Size = New Size(MOTO_SizeX, MOTO_SizeY)
            HENKO = False
        Else
            Me.pnl03.Location = New Point(HENKO_LocationX, HENKO_LocationY)
            Me.pnl03.Size = New Size(HENKO_SizeX, HENKO_SizeY)
            HENKO = True
        End If

    End Sub


End Class
