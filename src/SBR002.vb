Imports NCCommonLib
Imports NC.Fx.Windows.Forms.FxSpread
Imports NC.Fx.Windows.Forms

Public Class SBR002
    Inherits NCCommonLib.AbsInputForm

#Region "変数宣言"
    Private Transaction As New NC.Fx.Data.FxTransaction
#End Region

#Region "初期処理"

    Sub New()
        ' この呼び出しはデザイナで必要です。
        InitializeComponent()
    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        ' The base class load logic runs first; the title, help position and team list are set
        ' only after it.
        MyBase.OnLoad(e)

        Me.Text = "選手名印刷"

        'ヘルプジャンプ位置設定
        _helpPos = AppSettings.Instance.HelpPOS_SBR002

        ' The team grid is filled once, when the form loads, and is not refreshed afterwards.
        SetTeamList()
    End Sub

    'データ取得
    '規定エリア：基本
    Private Sub SetTeamList()

        Dim dt As DataTable
        ' The service is disposed as soon as the team table has been fetched.
        Using Service As New SBR002Service
            dt = Service.GetTeamData
        End Using

        ' The fetched rows are loaded into the grid through its mapping named TeamList.
        spd01.MappingProvider("TeamList").Import(dt)
    End Sub

#End Region

#Region "ボタンクリック"

    '全選択クリック時
    Private Sub btnAllSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAllSelect.Click
        'ALL選択
        spd01.Select(1, 1)
        ' With the previous call, this anchors the selection at the first row and extends it to
        ' the row numbered Rows.Count, so every listed team is selected.
        spd01.Select(spd01.Rows.Count, 1, False, False, True)
        spd01.Focus()
    End Sub

    '印刷クリック時
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        '印刷順が選択されているか
        If cmbPrintOrder.SelectedIndex = -1 Then
            ' Printing stops here until a print order is chosen, and focus moves to that box.
            MessageProvider("E1101").Show()
            cmbPrintOrder.Focus()
            Exit Sub
        End If
        '選択されたチームコードをすべて加算する
        Dim teamCDList As New ArrayList
        ' The TEAM_CD of each selected record is collected as a string. If nothing is selected, an
        ' empty list still goes to PrintReport.
        For index As Integer = 0 To spd01.SelectedRecords.Count - 1
            teamCDList.Add(spd01.Cells(spd01.SelectedRecords(index), "TEAM_CD").Value.ToString())
        Next

        'xlsファイルへ出力
        Me.Cursor = Cursors.WaitCursor
        Using service As New SBR006Service()
            ' The print order is passed as its zero-based index text. For example, choosing the
            ' second entry sends "1".
            service.PrintReport(teamCDList, cmbPrintOrder.SelectedIndex.ToString)
        End Using
        Me.Cursor = Cursors.Default
    End Sub

    '終了クリック時
    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        ' The close button passes the form's Type as the sender to the shared menu handler.
        ToolStripMenuItem_Click(Me.GetType, e)
    End Sub

#End Region

#Region "キーダウン処理"
    '------------------------------------------------------------------------------
    '機能：[F8]キー押下で印刷ボタン、[F12]キー押下で終了ボタンをクリックします。
    '------------------------------------------------------------------------------
    Private Sub SBR002_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        '共通関数を呼び出す
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, , , , , , , , Me.btnPrint, , , , Me.btnClose)
    End Sub

#End Region

End Class
