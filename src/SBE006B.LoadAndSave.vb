Partial Public Class SBE006B
    Inherits NCCommonLib.AbsInputForm

    ''' <summary>
    ''' コンストラクタ（試合番号）
    ''' </summary>
    Public Sub New(ByVal gameNo As Integer)
        InitializeComponent()
        ' Every service call in this form is keyed by _GameNo: game info on load, record loading
        ' during header verification, saving and storing the check result.
        _GameNo = gameNo
        ' This one transaction object is shared by the save and check-result updates, which each
        ' begin, commit or roll back on it.
        Transaction = New FxTransaction
    End Sub

    ''' <summary>
    ''' 画面ロード：試合情報（先攻・後攻チーム、試合日）と合計欄、チーム選択
    ''' </summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Me.Text = "記録の入力"

        Dim dt As DataTable
        Using svc As New SBE006BService
            dt = svc.GetGameInfoList(_GameNo)
        End Using
        ' With no game row, loading stops here, so the team numbers, layout positions and team
        ' combo are never set.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then Return

        ' Integer.Parse throws if either team number is blank or not numeric.
        _TeamNoS = Integer.Parse(dt.Rows(0)("先攻チーム番号").ToString())
        _TeamNoK = Integer.Parse(dt.Rows(0)("後攻チーム番号").ToString())
        _GameDate = dt.Rows(0)("試合日").ToString()

        ' チーム選択: 0 = 先攻, 1 = 後攻 (setDefaultValue and 打順表の読込み rely on this order and text).
        Dim dtTeam As New DataTable
        dtTeam.Columns.Add("VALUE")
        dtTeam.Columns.Add("NAME")
        dtTeam.Rows.Add(_TeamNoS.ToString, "先攻　" & dt.Rows(0)("チーム名").ToString())
        dtTeam.Rows.Add(_TeamNoK.ToString, "後攻　" & dt.Rows(0)("チーム名2").ToString())

        '合計欄の表示(btnDispKei)：記録欄の元の位置と、合計欄(pnl02)に重ねて広げた位置
        MOTO_LocationX = pnl03.Left : MOTO_LocationY = pnl03.Top : MOTO_SizeX = pnl03.Width : MOTO_SizeY = pnl03.Height
        ' The enlarged layout starts at pnl02's top-left, keeps pnl03's width and takes both
        ' panels' heights added together, so btnDispKei can stretch pnl03 over the totals panel.
        HENKO_LocationX = pnl02.Left : HENKO_LocationY = pnl02.Top : HENKO_SizeX = pnl03.Width : HENKO_SizeY = pnl02.Height + pnl03.Height

        '合計欄
        btn06btn12_Click(Me, EventArgs.Empty)

        ' Bound while disabled so that only the user's choice of team moves on to the records.
        With cmb01
            .Enabled = False
            .DisplayMember = "NAME"
            .ValueMember = "VALUE"
            .DataSource = dtTeam
            ' Starting at -1 means no team is chosen until the user picks one; save and header
            ' verification both reject -1 with E0063.
            .SelectedIndex = -1
            .Enabled = True
        End With
    End Sub

    ''' <summary>
    ''' 行追加：記録のスプレッドに空の明細を１行加える
    ''' </summary>
    Private Sub RowAddButton_Click(ByVal spd As NC.Fx.Windows.Forms.FxSpread.FxSpread)
        ' Any grid other than spd03 is treated as the pitching grid.
        Dim mapName As String = If(spd Is spd03, "BATTER_REC", "PITCHER_REC")
        ' A blank row is appended to the exported table, and the whole table is then imported back
        ' into the grid.
        Dim dt As DataTable = spd.MappingProvider(mapName).ExportDataTable
        dt.Rows.Add(dt.NewRow())
        spd.MappingProvider(mapName).Import(dt)
        ' The cursor goes to column 1 of the grid's last row.
        spd.Select(spd.Rows.Count - 1, 1)
        spd.Focus()
    End Sub

    Private Sub btn01btn07_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click, btn07.Click
        ' btn01 adds to the batting grid; any other sender (btn07) adds to the pitching grid.
        Me.RowAddButton_Click(If(sender Is btn01, spd03, spd04))
    End Sub

    ''' <summary>
    ''' 行削除：選択中の明細を除く
    ''' </summary>
    Private Sub btn02btn08_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click, btn08.Click
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = If(sender Is btn02, spd03, spd04)
        Dim mapName As String = If(spd Is spd03, "BATTER_REC", "PITCHER_REC")
        ' A negative index means no record is selected, so E0048 is shown and nothing is removed.
        If spd.SelectedRecordIndex < 0 Then
            Me.MessageProvider("E0048").Show()
            Return
        End If
        Dim dt As DataTable = spd.MappingProvider(mapName).ExportDataTable
        ' SelectedRecordIndex is used as a row index of the exported table, so grid record order
        ' and table row order must match.
        dt.Rows.RemoveAt(spd.SelectedRecordIndex)
        spd.MappingProvider(mapName).Import(dt)
        ' Totals are recomputed so the footers reflect only the remaining rows.
        If spd Is spd03 Then
            SetGokeiBatter()
        Else
            SetGokeiPitcher()
        End If
    End Sub

    ''' <summary>
    ''' 登録(F9)：選択チームの打者(btn03)／投手(btn09)記録を選手成績へ登録する
    ''' </summary>
    Private Sub btn03btn09_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn03.Click, btn09.Click
        ' The record kind passed to deleteInsert is 1 for batting and 2 for pitching, the same
        ' codes GetPlayerRecord uses.
        Dim isBatter As Boolean = sender Is btn03
        Dim spd As NC.Fx.Windows.Forms.FxSpread.FxSpread = If(isBatter, spd03, spd04)
        Dim mapName As String = If(isBatter, "BATTER_REC", "PITCHER_REC")

        If cmb01.SelectedIndex = -1 Then
            cmb01.SetError(Me.MessageProvider("E0063"))
            Me.MessageProvider("E0063").Show()
            Return
        End If
        spd.ClearError()
        ' A grid that fails verification stops the save before the confirmation prompt.
        If Not spd.Verify(True) Then Return

        If Me.MessageProvider("Q0001").Show() = System.Windows.Forms.DialogResult.Cancel Then Return

        '選手名・背番号のない明細は登録しない
        Dim dv As DataView = spd.MappingProvider(mapName).ExportDataTable.DefaultView
        ' Rows with a null or blank player name or uniform number are dropped. For example, a row
        ' with a name but an empty 背番号 is not sent.
        dv.RowFilter = "TRIM(ISNULL(CONVERT(選手名, 'System.String'),'')) <> '' AND TRIM(ISNULL(CONVERT(背番号, 'System.String'),'')) <> ''"
        Dim dt As DataTable = dv.ToTable

        Dim taikaiNm As String = String.Empty
        Using svc As New SBE006BService
            Dim dtTaikai As DataTable = svc.GetTaikaiData()
            ' Only the first row's tournament name is used; it stays empty when no row comes back.
            If dtTaikai IsNot Nothing AndAlso dtTaikai.Rows.Count > 0 Then taikaiNm = dtTaikai.Rows(0)("大会名").ToString
        End Using

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
        Try
            Using svc As New SBE006BService
                ' The filtered rows replace the stored records for this game, the chosen team and
                ' the record kind.
                svc.deleteInsert(_GameNo, Integer.Parse(cmb01.SelectedValue.ToString), If(isBatter, 1, 2), _GameDate, taikaiNm, dt, Transaction)
            End Using
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Transaction.Commit()
            Me.MessageProvider("I0001").Show()

            '合計欄の再表示
            btn06btn12_Click(Me, EventArgs.Empty)
        Catch ex As Exception
            ' On failure, the cursor is restored and E9011 shows the exception text before the
            ' rollback.
            Me.Cursor = System.Windows.Forms.Cursors.Default
            Me.MessageProvider("E9011", ex.Message).Show()
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try
    End Sub

    ''' <summary>
    ''' チェック(btn05/btn11)：登録済の投手・打者記録を照合して結果を示す
    ''' </summary>
    Private Sub btn05btn11_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn05.Click, btn11.Click
        RunVerify()
    End Sub

    ''' <summary>
    ''' 総合チェック(btn13)：照合結果を試合情報のチェック欄（○/Ｘ/△）に残す
    ''' </summary>
    Private Sub btn13_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn13.Click
        ' The verify result is mapped to a check code: 0 gives "1", 2 gives "2", and anything
        ' else, including the warning result 6, gives "3".
        Dim result As Integer = RunVerify()
        Dim kbn As String
        Select Case result
            Case 0
                kbn = "1"
            Case 2
                kbn = "2"
            Case Else
                kbn = "3"
        End Select

        If Transaction IsNot Nothing Then
            Transaction.BeginTransaction()
        End If
        Try
            Using svc As New SBE006BService
                svc.Update_CheckResult(_GameNo, kbn, Transaction)
            End Using
            Transaction.Commit()
        Catch ex As Exception
            Me.MessageProvider("E9012", ex.Message).Show()
            If Transaction IsNot Nothing Then Transaction.Rollback()
        End Try
    End Sub

    ''' <summary>
    ''' PitcherAndBatterVerify を実行しメッセージを出す。戻り値は 0(なし)/2(エラー)/6(警告)
    ''' </summary>
    Private Function RunVerify() As Integer
        Dim msgId As String = String.Empty
        Dim msg As String = String.Empty
        Dim warningMsgId As String = String.Empty
        Dim warningMsg As String = String.Empty
        Dim row As Integer = 0
        Dim col As Integer = 0

        ' row and col are passed in at 0 and are not read again here; only the message fields and
        ' the result are used.
        Dim result As Integer = PitcherAndBatterVerify(msgId, msg, row, col, warningMsgId, warningMsg)
        ' Result 2 shows the error message and 6 shows the warning; any other value shows I0001.
        ' The result is returned unchanged so btn13 can record it.
        If result = 2 Then
            Me.MessageProvider(msgId, msg).Show()
        ElseIf result = 6 Then
            Me.MessageProvider(warningMsgId, warningMsg).Show()
        Else
            Me.MessageProvider("I0001").Show()
        End If
        Return result
    End Function

End Class
