''' <summary>
''' 大会記録情報の更新(上書き/追加): reads every table of another data file of this program (a backup
''' saved by SBB008, for example) and merges it into the current data through SBB007Service, all in
''' one transaction. 上書き (syoriKbn "1") overwrites the rows that match an imported row; 追加
''' (syoriKbn "0") keeps them and inserts only the rows that do not match.
''' </summary>
Public Class SBB007
    Inherits AbsInputForm

    ''' <summary>One transaction covers every table, so a failure leaves the current data as it was.</summary>
    Dim Transaction As New NC.Fx.Data.FxTransaction

    Public Sub New()

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        Me.Text = "大会記録情報の更新"

        Dim dt As DataTable
        Using service As New SBB007Service
            dt = service.GetTaikaiData()
        End Using
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            lbl02.Text = dt.Rows(0)("大会名").ToString
        End If

        prg01.Visible = False
    End Sub

    ''' <summary>参照: picks the data file to read.</summary>
    Private Sub cmd09_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd09.Click
        With ofd01
            .Title = "読込元のデータファイルを選択してください。"
            .Filter = "データファイル (*.mdb)|*.mdb|すべてのファイル (*.*)|*.*"
            .FileName = String.Empty
            If .ShowDialog(Me) = DialogResult.OK Then
                lbl01.Text = .FileName
            End If
        End With
    End Sub

    ''' <summary>実行: checks the choices, asks, and runs the update.</summary>
    Private Sub cmd01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd01.Click

        If String.IsNullOrEmpty(lbl01.Text) OrElse Not IO.File.Exists(lbl01.Text) Then
            Me.MessageProvider("E9101", "読込元のデータファイルを選択してください。").Show()
            cmd09.Focus()
            Exit Sub
        End If

        Dim syoriKbn As String = If(rdo01.Checked, "1", "0")
        Dim syoriNm As String = If(rdo01.Checked, "上書き", "追加")

        If Me.MessageProvider("Q0015", "大会記録情報の更新（" & syoriNm & "）を開始します。").Show() <> DialogResult.OK Then
            Me.MessageProvider("I1009").Show()
            Exit Sub
        End If

        cmd01.Enabled = False
        Me.Cursor = Cursors.WaitCursor
        If UpdateFromFile(lbl01.Text, syoriKbn) Then
            Me.Cursor = Cursors.Default
            Me.MessageProvider("I0001").Show()
            Me.DialogResult = DialogResult.OK
        End If
        Me.Cursor = Cursors.Default
        cmd01.Enabled = True

    End Sub

    ''' <summary>
    ''' Opens the data file, reads each table from it and hands it with the current rows to the
    ''' service's InsertAndUpdate* for that table. Returns False after E9201 and a rollback when any
    ''' step fails.
    ''' </summary>
    Private Function UpdateFromFile(ByVal path As String, ByVal syoriKbn As String) As Boolean
        Dim steps As Integer = 12
        prg01.Minimum = 0
        prg01.Maximum = steps
        prg01.Value = 0
        prg01.Visible = True

        Using service As New SBB007Service
            Try
                service.CnOLD = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path)
                service.CnOLD.Open()

                If Transaction IsNot Nothing Then
                    Transaction.BeginTransaction()
                End If

                ShowStep("会場")
                service.InsertAndUpdateStadium(syoriKbn, service.GetStadiumList(Transaction), ReadOld(service, "SELECT * FROM 会場"), Transaction)

                ShowStep("審判記録員")
                service.InsertAndUpdateJudgmentScorerAnnouncer(syoriKbn, service.GetJudgmentScorerAnnouncerList("0", Transaction), _
                    ReadOld(service, "SELECT 審判・記録員名, 仮名, 審判記録員英語表記, 表示順, 区分 AS 区分コード, 審判・記録員番号 FROM 審判記録員"), Transaction)

                ShowStep("チーム")
                service.InsertAndUpdateTeam(syoriKbn, service.GetTeamList(Transaction), ReadOld(service, "SELECT * FROM チーム"), Transaction)

                ShowStep("選手")
                service.InsertAndUpdatePlayer(syoriKbn, service.GetPlayerList(Transaction), ReadOld(service, "SELECT * FROM 選手"), Transaction)

                ShowStep("試合情報")
                service.InsertAndUpdateGameInfo(syoriKbn, service.GetGameInfoList(Transaction), ReadOld(service, "SELECT * FROM 試合情報"), Transaction)

                ShowStep("打順表")
                service.InsertAndUpdateBattingOrderList(syoriKbn, service.GetBattingOrderList(Transaction), ReadOld(service, "SELECT * FROM Ｔ打順表"), Transaction)
                service.InsertAndUpdateBattingOrderListSub(syoriKbn, service.GetBattingOrderListSub(Transaction), ReadOld(service, "SELECT * FROM Ｔ打順表_SUB"), Transaction)

                ShowStep("選手成績")
                service.InsertAndUpdateRecord(syoriKbn, service.GetRecordList(Transaction), ReadOld(service, "SELECT * FROM 選手成績"), Transaction)

                ShowStep("速報")
                service.InsertAndUpdateBreakingNews(syoriKbn, service.GetBreakingNewsList(), ReadOld(service, "SELECT * FROM 速報"), Transaction)

                ShowStep("通算成績履歴")
                service.InsertAndUpdateTotalRecordHis(syoriKbn, ReadOld(service, "SELECT * FROM 通算成績履歴"), Transaction)

                ShowStep("新記録")
                service.InsertAndUpdateNewRecord(service.GetNewRecord(), _
                    ReadOld(service, "SELECT 区分, 項目ＩＤ, 項目, 記録表示 AS 記録, 試合番号, チーム名１, チーム名２, 先合計, 後合計, イニング, 年度, 記録１, 記録２ FROM Ｔ記録新"), Transaction)

                ShowStep("リアルタイム")
                service.InsertAndUpdateReal(syoriKbn, service.GetRealList(Transaction), ReadOld(service, "SELECT * FROM リアルタイム結果"), _
                    ReadOld(service, "SELECT * FROM リアルタイム投手"), ReadOld(service, "SELECT * FROM リアルタイム打者"), Transaction)

                Transaction.Commit()
                ShowStep("")
            Catch ex As Exception
                Me.Cursor = Cursors.Default
                Me.MessageProvider("E9201", "大会記録情報の更新（" & lbl04.Text & "）", ex.Message).Show()
                If Transaction IsNot Nothing Then
                    Transaction.Rollback()
                End If
                prg01.Visible = False
                Return False
            Finally
                If service.CnOLD IsNot Nothing Then
                    service.CnOLD.Close()
                End If
            End Try
        End Using

        prg01.Visible = False
        Return True
    End Function

    ''' <summary>Reads one table of the data file through the service's adapter.</summary>
    Private Function ReadOld(ByVal service As SBB007Service, ByVal sql As String) As DataTable
        Dim dt As New DataTable
        service.cmOLD = New OleDb.OleDbCommand(sql, service.CnOLD)
        service.daOLD.SelectCommand = service.cmOLD
        service.daOLD.Fill(dt)
        Return dt
    End Function

    ''' <summary>Shows the table being merged and moves the progress bar on by one.</summary>
    Private Sub ShowStep(ByVal tableName As String)
        lbl04.Text = tableName
        If prg01.Value < prg01.Maximum Then
            prg01.Value += 1
        End If
        lbl04.Refresh()
        prg01.Refresh()
        Application.DoEvents()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

    Private Sub SBB007_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' 実行 on F10 and 終了 on F12, as on their captions.
        NCCommon.functionKey_ButtonClick(e, , , , , , , , , , cmd01, , btnClose)
    End Sub

End Class
