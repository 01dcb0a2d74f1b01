' Drives a print screen for tournament-result reports. On load it fills the team combo boxes, the
' game grid spd02, the language combo Cmb001 and txtKiteiIninng from SBR003Service and
' SBR015Service, preselecting placings either from the team data's 順位 column or from the
' championship and third-place queries. Each print button gathers its input from those controls
' and passes it to its own report service, which reports success through a ByRef flag that sets a
' status label to 印刷終了. The two team-based prints first run CheckPrintTeam, which validates the
' chosen teams and saves their order inside the form's FxTransaction before printing.
Imports NC.Fx.Data
Imports NC.Fx.Windows.Forms
Imports NCCommonLib
Public Class SBR003
    ''' <summary>
    ''' Shared by every CheckPrintTeam call; a new transaction is begun on it each time team
    ''' placings are saved.
    ''' </summary>
    Private Transaction As New FxTransaction
#Region " メンバー変数 "
    ''' <summary>
    ''' Written only through the KiteiTokyuInning property; FxButton2_Click passes its current value
    ''' to SBR012Service, so a caller must set it before that button is used.
    ''' </summary>
    Private _KiteiTokyuInning As Integer
#End Region

#Region " プロパティ "
    Public Property KiteiTokyuInning() As Integer
        Get
            Return _KiteiTokyuInning
        End Get
        Set(ByVal value As Integer)
            _KiteiTokyuInning = value
        End Set
    End Property

#End Region

#Region " 初期処理 "

    ''' <summary>
    ''' Load order matters: team data and placing queries are read first, the grid and inning box
    ''' are filled, and only then are the combos bound and preselected, so the fallback values
    ''' i_Yusyou, i_Junyusyou, i_Sanii and i_Sanii2 are ready when needed.
    ''' </summary>
    Protected Overloads Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        ' ヘルプ用POS
        Me._helpPos = AppSettings.Instance.HelpPOS_SBR003

        ' タイトル設定
        Me.Text = "大会結果報告書印刷"

        Dim dt As DataTable
        Dim dt_Team As DataTable
        Using srv As New SBR003Service
            dt_Team = srv.GetTeamData
        End Using

        ' Each placing defaults to 0 and keeps that value when its query returns no row or a null
        ' cell, so the fallback selections below then look for team number 0.
        Dim i_Yusyou As Integer = 0
        Dim i_Junyusyou As Integer = 0
        Dim i_Sanii As Integer = 0
        Dim i_Sanii2 As Integer = 0

        ' 優勝チーム、準優勝チーム取得
        Using srv As New SBR003Service
            dt = srv.Get_Team_ChampionShip()
        End Using
        ' Only the first row is read; both winner and runner-up numbers come from that single row.
        If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
            i_Yusyou = Integer.Parse(dt.Rows(0).Item("優勝チーム番号").ToString())
            i_Junyusyou = Integer.Parse(dt.Rows(0).Item("準優勝チーム番号").ToString())
        End If
        Dim dt2 As DataTable
        Using srv As New SBR003Service
            ' The winner and runner-up numbers, possibly still 0, are passed in so the service can
            ' work out the third-place teams from them.
            dt2 = srv.Get_Team_third_place(i_Yusyou, i_Junyusyou)
        End Using
        If Not dt2 Is Nothing AndAlso dt2.Rows.Count <> 0 Then
            ' Each third-place cell is checked for Nothing and DBNull before parsing, because
            ' Integer.Parse on the text of a DBNull cell would throw.
            If Not dt2.Rows(0).Item("三位チーム番号") Is Nothing AndAlso Not IsDBNull(dt2.Rows(0).Item("三位チーム番号")) Then
                i_Sanii = Integer.Parse(dt2.Rows(0).Item("三位チーム番号").ToString())
            End If
            ' A second third-place team is read only when the query returned at least two rows;
            ' with one row i_Sanii2 stays 0.
            If dt2.Rows.Count >= 2 Then
                If Not dt2.Rows(1).Item("三位チーム番号") Is Nothing AndAlso Not IsDBNull(dt2.Rows(1).Item("三位チーム番号")) Then
                    i_Sanii2 = Integer.Parse(dt2.Rows(1).Item("三位チーム番号").ToString())
                End If
            End If
        End If
        SetGameInfoList()
        GetTaikaiJyoho()
        ' A blank row is inserted at index 0 before any combo is bound, so every combo gets an
        ' empty choice; its チーム番号 is DBNull, whose ToString is an empty string, which is what
        ' CheckPrintTeam treats as "no team".
        Dim newRow As DataRow = dt_Team.NewRow()
        dt_Team.Rows.InsertAt(newRow, 0)
        With cmbFirst
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            ' Each combo gets its own Copy of the table. Combos bound to the same DataTable share
            ' one CurrencyManager in a form's BindingContext, so choosing a team in one would move
            ' the others too.
            .DataSource = dt_Team.Copy
            ' A placing stored in the team data wins over the query results; the query value is
            ' used only when no team has 順位=1.
            If dt_Team.Select("順位=1").Length > 0 Then
                .SelectedValue = dt_Team.Select("順位=1")(0).Item("チーム番号")
            Else
                .SelectedValue = i_Yusyou
            End If
        End With
        With cmbSecond
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
            If dt_Team.Select("順位=2").Length > 0 Then
                .SelectedValue = dt_Team.Select("順位=2")(0).Item("チーム番号")
            Else
                .SelectedValue = i_Junyusyou
            End If
        End With
        With cmbThird01
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
            If dt_Team.Select("順位=3").Length > 0 Then
                ' Third-place teams are sorted by チーム番号 so the lower number goes to cmbThird01 and
                ' the next to cmbThird02. Example: teams 7 and 4 both with 順位=3 give cmbThird01=4
                ' and cmbThird02=7.
                .SelectedValue = dt_Team.Select("順位=3", "チーム番号")(0).Item("チーム番号")
            Else
                .SelectedValue = i_Sanii
            End If
        End With
        With cmbThird02
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
            ' cmbThird02 takes a stored placing only when at least two teams have 順位=3; otherwise
            ' it is reset to the blank first row and then set to the second third-place team from
            ' the query.
            If dt_Team.Select("順位=3").Length > 1 Then
                .SelectedValue = dt_Team.Select("順位=3", "チーム番号")(1).Item("チーム番号")
            Else
                .SelectedIndex = 0
                .SelectedValue = i_Sanii2
            End If

        End With

        ' The four cmbDaihyo combos are bound with no preselection, so they start on whatever the
        ' binding selects first.
        With cmbDaihyo1
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
        End With

        With cmbDaihyo2
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
        End With

        With cmbDaihyo3
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
        End With

        With cmbDaihyo4
            .DisplayMember = "チーム名"
            .ValueMember = "チーム番号"
            .DataSource = dt_Team.Copy
        End With
        '初期表示設定

        Me.chkSBR009_01.Checked = True
        Me.chkSBR009_02.Checked = True
        Me.chkSBR009_03.Checked = True
        Me.chkSBR009_04.Checked = True
        Me.chkSBR009_05.Checked = True
        ' Print options start with every 記録 checkbox ticked, the contact option off and rdo01
        ' chosen, which sends the 決勝および準決勝 flag to btnSBR009's report.
        Me.chkRenrakusaki.Checked = False

        Me.rdo01.Checked = True
        Me.rdo02.Checked = False

        ' A one-column table serves as the language list; its text is passed verbatim to
        ' SBR010Service and compared with "英語" in EngEnable.
        Dim dtDISP As New DataTable
        dtDISP.Columns.Add("VALUE")
        With dtDISP.Rows
            .Add("日本語")
            .Add("英語")
        End With
        With Cmb001
            .DisplayMember = "VALUE"
            .ValueMember = "VALUE"
            .DataSource = dtDISP
            ' Starting on index 0 selects 日本語, so the print buttons begin enabled.
            .SelectedIndex = 0
        End With

        btnSBR009.Focus()
    End Sub

#End Region

#Region "イベント"

    ''' <summary>
    ''' 記録１号印刷クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR009_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSBR009.Click
        ' Writes into the first row of the SBR009 mapping export, so that export must hold at
        ' least one row.
        Dim dt As DataTable           ' 帳票用データ格納DataTable
        Dim ret As Boolean = False    ' 帳票発行結果

        '印刷範囲項目をセット
        dt = Me.MappingProvider.MappingRules("SBR009").ExportDataTable
        With dt
            ' The two flags are exclusive: rdo01 sets 決勝および準決勝 to "1" and 全試合 to "0", any other
            ' choice sets the reverse.
            If rdo01.Checked Then
                .Rows(0).Item("決勝および準決勝") = "1"
                .Rows(0).Item("全試合") = "0"
            Else
                .Rows(0).Item("決勝および準決勝") = "0"
                .Rows(0).Item("全試合") = "1"
            End If
        End With
        Me.Cursor = Cursors.WaitCursor
        Using srv As New SBR009Service
            ' ret is passed by reference and set by the service; the label changes only on
            ' success, and a failed print leaves it as it was.
            srv.PrintReport(dt, ret)
            If ret = True Then
                Me.lblSBR009.Text = "印刷終了"
            End If
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' 終了ボタン押下
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click

        ' Passes the form's own Type as the sender to the shared menu handler.
        ToolStripMenuItem_Click(Me.GetType, e)

    End Sub

    ''' <summary>
    ''' キーダウンイベント(必要によりオーバーライドしてください)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub SBR003_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown

        ' Only the last button slot is filled, so btnClose is the one button this form maps to a
        ' function key; all other slots are Nothing.
        NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, btnClose)

    End Sub

    ''' <summary>
    ''' 記録4号印刷クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btnSBR009_04_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSBR009_04.Click
        Dim ren As String
        Dim dataView As DataView
        Dim dt As DataTable           ' 帳票用データ格納DataTable
        Dim ret As Boolean = False    ' 帳票発行結果
        dt = spd02.MappingProvider("GameInfoList").ExportDataTable()
        dataView = dt.DefaultView
        ' The filter compares the 選択 column with the string 'True', keeping only the grid rows
        ' whose checkbox is ticked; ToTable then copies those rows into a new table, so unticked
        ' games never reach the report.
        dataView.RowFilter = " 選択" + " = 'True' "
        dt = dataView.ToTable
        Me.Cursor = Cursors.WaitCursor
        ' ren is "1" when the contact option is ticked and "0" otherwise, and is passed as text.
        If Me.chkRenrakusaki.Checked = True Then
            ren = "1"
        Else
            ren = "0"
        End If
        Using srv As New SBR010Service
            ' The report id "SBR010" and the language text select the variant; btnSBR009_041 and
            ' btnSBR009_042 use this same flow with other ids and methods.
            srv.PrintReport(dt, ret, ren, "SBR010", Cmb001.Text)
            If ret = True Then
                Me.lblSBR004.Text = "印刷終了"
            End If
        End Using
        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' 記録５号印刷クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FxButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxButton3.Click
        Dim ret As Boolean = False      ' 帳票発行結果
        Dim teamNo As New ArrayList     ' チーム番号
        Dim teamNo_ALL As New ArrayList     ' チーム番号
        '***************************************
        '　記録５号　選択状況
        '***************************************
        If rdo05.Checked = True Then
            'チーム正規優勝～３位２を格納
            Try
                ' A combo with no selection has a Nothing SelectedValue, whose ToString throws;
                ' the Catch turns that into an E0113 message and stops before validation.
                teamNo.Add(cmbFirst.SelectedValue.ToString)
                teamNo.Add(cmbSecond.SelectedValue.ToString)
                teamNo.Add(cmbThird01.SelectedValue.ToString)
                teamNo.Add(cmbThird02.SelectedValue.ToString)

            Catch ex As Exception
                Me.MessageProvider("E0113", "記録５号").Show()
                Exit Sub
            End Try

        Else
            'チーム正規1～4を格納
            Try
                teamNo_ALL.Add(cmbDaihyo1.SelectedValue.ToString)
                teamNo_ALL.Add(cmbDaihyo2.SelectedValue.ToString)
                teamNo_ALL.Add(cmbDaihyo3.SelectedValue.ToString)
                teamNo_ALL.Add(cmbDaihyo4.SelectedValue.ToString)

            Catch ex As Exception
                Me.MessageProvider("E0113", "記録６号").Show()
                Exit Sub
            End Try
        End If
        '必須・重複チェック
        Dim bl As Boolean
        ' Validation also saves the placings to the database, so printing below runs only after
        ' that save has committed.
        bl = CheckPrintTeam(teamNo, teamNo_ALL)
        If bl = False Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Using srv As New SBR011Service
            If rdo05.Checked = True Then
                ' Only the list that matches the radio choice is printed; the other list is empty.
                srv.PrintReport(teamNo, ret)
            Else
                srv.PrintReport(teamNo_ALL, ret)
            End If
            If ret = True Then
                Me.lblSBR011.Text = "印刷終了"
            End If
        End Using
        Me.Cursor = Cursors.Default

    End Sub
    Private Sub FxButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxButton2.Click
        Dim ret As Boolean = False      ' 帳票発行結果

        '大会名情報を取得
        Me.Cursor = Cursors.WaitCursor
        Using srv As New SBR012Service
            ' Sends the KiteiTokyuInning property value, not the txtKiteiIninng text shown on
            ' screen.
            srv.PrintReport(Me._KiteiTokyuInning, ret)
            If ret = True Then
                Me.lblSBR012.Text = "印刷終了"
            End If
        End Using

        Me.Cursor = Cursors.Default
    End Sub
    ''' <summary>
    ''' 印刷チーム必須入力チェック・重複入力チェック
    ''' </summary>
    ''' <param name="teamNo">検索対象（正規優勝～3位2）</param>
    ''' <param name="teamNo_ALL">対象（正規1～4）</param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function CheckPrintTeam(ByRef teamNo As ArrayList, ByVal teamNo_ALL As ArrayList) As Boolean
        '必須入力チェック
        Dim bl As Boolean
        ' Only one non-blank entry is needed. Example: {"", "", "12", ""} passes this step, while
        ' four blanks show E0052 and stop.
        If rdo05.Checked = True Then
            For i As Integer = 0 To teamNo.Count - 1

                'チームが入力されている場合
                If String.IsNullOrEmpty(teamNo(i).ToString) = False Then
                    bl = True
                    Exit For
                End If

            Next
        Else
            For i As Integer = 0 To teamNo_ALL.Count - 1

                'チームが入力されている場合
                If String.IsNullOrEmpty(teamNo_ALL(i).ToString) = False Then
                    bl = True
                    Exit For
                End If

            Next
        End If


        If bl = False Then
            '入力必須エラーメッセージ
            If rdo05.Checked = True Then
                Me.MessageProvider("E0052", "チーム順位").Show()
            Else
                Me.MessageProvider("E0052", "代表決定のチーム").Show()
            End If
            Return False
        End If

        If rdo05.Checked = True Then
            ' Duplicates are checked only among the list chosen by rdo05, and the message names
            ' that group.
            bl = CheckRepeatTeamNo(teamNo)
            If bl = True Then
                'エラーあり
                Me.MessageProvider("E0064", "チーム順位").Show()
                Return False
            End If
        Else
            bl = CheckRepeatTeamNo(teamNo_ALL)
            If bl = True Then
                'エラーあり
                Me.MessageProvider("E0064", "代表決定のチーム").Show()
                Return False
            End If
        End If

        'チーム選択後に順位の入れ替えを行う
        Try
            ' The transaction is begun here and committed after UpdateJyuni, so the new placings
            ' are saved in one unit; on any exception the message shows ex.Message and the work is
            ' rolled back.
            If Me.Transaction IsNot Nothing Then
                ' トランザクション開始
                Me.Transaction.BeginTransaction()
            End If

            Using srv As New SBR003Service
                ' UpdateJyuni gets the list in combo order, so its index gives each team's
                ' position, such as winner first and the two third places last.
                If rdo05.Checked = True Then
                    srv.UpdateJyuni(teamNo, Me.Transaction)
                Else
                    srv.UpdateJyuni(teamNo_ALL, Me.Transaction)
                End If
            End Using

            Me.Transaction.Commit()

        Catch ex As Exception
            Me.MessageProvider("E9011", ex.Message).Show()
            If Me.Transaction IsNot Nothing Then
                ' ロールバック
                Me.Transaction.Rollback()
            End If
            Return False
        End Try

        Return True

    End Function

    ''' <summary>
    ''' チームの重複入力チェック
    ''' </summary>
    ''' <param name="teamCode"></param>
    ''' <returns>True:重複あり/False:重複なし</returns>
    ''' <remarks></remarks>
    Private Function CheckRepeatTeamNo(ByRef teamCode As ArrayList) As Boolean

        '重複入力チェック
        For i As Integer = 0 To teamCode.Count - 1
            For j As Integer = 0 To teamCode.Count - 1
                If i <> j Then
                    If String.IsNullOrEmpty(teamCode(i).ToString) = False Then
                        ' Entries are strings from SelectedValue.ToString, so Equals compares team
                        ' numbers by text.
                        If teamCode(i).Equals(teamCode(j)) Then
                            'エラーあり
                            Return True
                        End If
                    End If
                End If
            Next
        Next
        Return False
    End Function


    ''' <summary>
    ''' 記録6号印刷クリック
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FxButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxButton4.Click

        Dim ret As Boolean = False      ' 帳票発行結果
        Dim teamNo As New ArrayList     ' チーム番号
        Dim teamNo_ALL As New ArrayList     ' チーム番号

        '***************************************
        '　記録６号　選択状況
        '***************************************
        If rdo05.Checked = True Then

            'チーム正規優勝～３位２を格納
            Try
                ' Same collection and validation as FxButton3_Click, but the team list goes to
                ' SBR013Service.
                teamNo.Add(cmbFirst.SelectedValue.ToString)
                teamNo.Add(cmbSecond.SelectedValue.ToString)
                teamNo.Add(cmbThird01.SelectedValue.ToString)
                teamNo.Add(cmbThird02.SelectedValue.ToString)

            Catch ex As Exception
                Me.MessageProvider("E0113", "記録６号").Show()
                Exit Sub
            End Try

        Else
            'チーム正規1～4を格納
            Try
                teamNo_ALL.Add(cmbDaihyo1.SelectedValue.ToString)
                teamNo_ALL.Add(cmbDaihyo2.SelectedValue.ToString)
                teamNo_ALL.Add(cmbDaihyo3.SelectedValue.ToString)
                teamNo_ALL.Add(cmbDaihyo4.SelectedValue.ToString)

            Catch ex As Exception
                Me.MessageProvider("E0113", "記録６号").Show()
                Exit Sub
            End Try
        End If
        '必須・重複チェック
        Dim bl As Boolean
        bl = CheckPrintTeam(teamNo, teamNo_ALL)
        If bl = False Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor
        Using srv As New SBR013Service
            If rdo05.Checked = True Then
                ' The third argument tells the service which group the teams came from: "順位" for
                ' the placing combos, "代表決定" for the cmbDaihyo ones.
                srv.PrintReport(teamNo, ret, "順位")
            Else
                srv.PrintReport(teamNo_ALL, ret, "代表決定")
            End If
            If ret = True Then
                Me.FxLabel10.Text = "印刷終了"
            End If
        End Using
        Me.Cursor = Cursors.Default

    End Sub

    Private Sub FxButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FxButton1.Click
        Dim ret As Boolean = False      ' 帳票発行結果

        Me.Cursor = Cursors.WaitCursor
        Using srv As New SBR014Service
            ' This report takes no input from the form; only the success flag comes back.
            srv.PrintReport(ret)
            If ret = True Then
                Me.FxLabel5.Text = "印刷終了"
            End If
        End Using

        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Toggles the 選択 checkbox for every grid row from index 1 down, based on row 1 alone: if row 1
    ''' is ticked all are cleared, otherwise all are ticked. Example: row 1 ticked and row 3
    ''' unticked leaves both unticked.
    ''' </summary>
    Private Sub btnALL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnALL.Click
        Dim dt As DataTable

        ' The export is used only to confirm the grid holds data; the toggling works on spd02's
        ' cells directly.
        dt = spd02.MappingProvider("GameInfoList").ExportDataTable()
        If IsNothing(dt) = False AndAlso dt.Rows.Count > 0 Then

            ' Redraw is paused while cells change and turned back on afterwards, so the grid
            ' repaints once rather than after each cell.
            spd02.AutoRedraw = False

            If spd02.Cells(1, 0).Value.ToString = "True" Then
                For i As Integer = 1 To spd02.Rows.Count - 1
                    spd02.Cells(i, 0).Value = False
                Next
            Else
                For i As Integer = 1 To spd02.Rows.Count - 1
                    spd02.Cells(i, 0).Value = True
                Next
            End If

            spd02.AutoRedraw = True

        End If

    End Sub

    Private Sub GetTaikaiJyoho()
        Dim dt As DataTable
        Using srv As New SBR015Service()
            dt = srv.GetTaikaimeiData
        End Using
        If Not dt Is Nothing AndAlso dt.Rows.Count <> 0 Then
            ' Shows the 規定投球ｲﾆﾝｸﾞ value from the first row of the tournament-name query, or "0"
            ' when nothing is returned.
            Me.txtKiteiIninng.Text = dt.Rows(0).Item("規定投球ｲﾆﾝｸﾞ").ToString()
        Else
            Me.txtKiteiIninng.Text = "0"
        End If
    End Sub

    Private Sub SetGameInfoList()
        Dim dt As DataTable

        Using sv As New SBR015Service

            'データの取得
            dt = sv.GetGameInfoList()

        End Using
        ' Loads the game list into the grid through the GameInfoList mapping, the same mapping the
        ' print handlers and btnALL export from.
        spd02.MappingProvider("GameInfoList").Import(dt)

    End Sub

    Private Sub btnSBR009_041_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSBR009_041.Click
        Dim ren As String
        Dim dataView As DataView
        Dim dt As DataTable           ' 帳票用データ格納DataTable
        Dim ret As Boolean = False    ' 帳票発行結果
        dt = spd02.MappingProvider("GameInfoList").ExportDataTable()
        dataView = dt.DefaultView
        dataView.RowFilter = " 選択" + " = 'True' "
        dt = dataView.ToTable
        Me.Cursor = Cursors.WaitCursor
        If Me.chkRenrakusaki.Checked = True Then
            ren = "1"
        Else
            ren = "0"
        End If

        Using srv As New SBR010Service
            ' Same selection and contact-flag handling as btnSBR009_04_Click, with report id
            ' "SBR0101".
            srv.PrintReport(dt, ret, ren, "SBR0101", Cmb001.Text)
            If ret = True Then
                Me.lblSBR0041.Text = "印刷終了"
            End If
        End Using
        Me.Cursor = Cursors.Default
    End Sub
    Private Sub btnSBR009_042_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSBR009_042.Click
        Dim ren As String
        Dim dataView As DataView
        Dim dt As DataTable           ' 帳票用データ格納DataTable
        Dim ret As Boolean = False    ' 帳票発行結果
        dt = spd02.MappingProvider("GameInfoList").ExportDataTable()
        dataView = dt.DefaultView
        dataView.RowFilter = " 選択" + " = 'True' "
        dt = dataView.ToTable
        Me.Cursor = Cursors.WaitCursor
        If Me.chkRenrakusaki.Checked = True Then
            ren = "1"
        Else
            ren = "0"
        End If

        Using srv As New SBR010Service
            ' Uses PrintReport_KIROKU_TOUDA instead of PrintReport, with report id "SBR0103".
            srv.PrintReport_KIROKU_TOUDA(dt, ret, ren, "SBR0103", Cmb001.Text)
            If ret = True Then
                Me.lblSBR0042.Text = "印刷終了"
            End If
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' 英語モード時の制御
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub EngEnable()
        ' Matches the exact list text "英語". Among the print buttons, btnSBR009_04 and
        ' btnSBR009_042 are not touched here, so they stay usable in English mode.
        If Me.Cmb001.Text = "英語" Then
            'ボタン種別のEnabled設定FALSE
            Me.btnSBR009.Enabled = False
            Me.FxButton3.Enabled = False
            Me.FxButton2.Enabled = False
            Me.FxButton4.Enabled = False
            Me.FxButton1.Enabled = False
            Me.btnSBR009_041.Enabled = False
        Else
            'ボタン種別のEnabled設定TRUE
            Me.btnSBR009.Enabled = True
            Me.FxButton3.Enabled = True
            Me.FxButton2.Enabled = True
            Me.FxButton4.Enabled = True
            Me.FxButton1.Enabled = True
            Me.btnSBR009_041.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Both the selection and text events call EngEnable, so the button state follows the language
    ''' however the combo's value changes.
    ''' </summary>
    Private Sub Cmb001_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cmb001.SelectedIndexChanged
        EngEnable()
    End Sub
    Private Sub Cmb001_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Cmb001.TextChanged
        EngEnable()
    End Sub
#End Region

End Class
