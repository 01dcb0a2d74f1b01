''' <summary>
''' フォームクラス(選手選択：記録の入力から呼ばれ、選んだ選手の行を ReturnValue に返す)
''' </summary>
''' <remarks></remarks>
Public Class SBP001
#Region " コンストラクタ "
    ''' <summary>
    ''' Holds the team number as text. OnLoad parses it with Int32.Parse for both queries, so text
    ''' that is not a whole number throws there rather than in the constructor.
    ''' </summary>
    Public _TeamNo As String = String.Empty

    Public Sub New(ByVal team_no As String)
        MyBase.New()
        Me.InitializeComponent()

        ' The value is set after InitializeComponent and before the form is shown, so OnLoad reads
        ' the caller's value and not the empty default.
        _TeamNo = team_no
    End Sub

#End Region

#Region " フォームイベント "

    ''' <summary>フォームのロードイベントです。</summary>
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)

        MyBase.OnLoad(e)

        Me.Text = "選手選択"

        'スクロールバーを表示しない
        spd01.HorizontalScroll.Visible = False

        'チームの取得
        Dim dt As DataTable
        Using provider As New SBP001Service
            dt = provider.GetTeamList(Int32.Parse(_TeamNo))
        End Using

        ' With no team row the method returns before either label is set and before the player
        ' grid is filled, so the grid stays empty.
        If dt Is Nothing OrElse dt.Rows.Count = 0 Then
            Return
        End If

        lbl02.Value = dt.Rows(0)("チーム番号").ToString
        lbl04.Value = dt.Rows(0)("チーム名").ToString

        '選手の取得（背番号順）
        Dim dtPlayer As DataTable
        Using provider As New SBP001Service
            dtPlayer = provider.GetPlayerList(Int32.Parse(_TeamNo), "背番号")
        End Using
        ' Both selection handlers export this same mapping, so the rows they index are the ones
        ' imported here in 背番号 order.
        spd01.MappingProvider("PlayerList").Import(dtPlayer)

    End Sub

#End Region

#Region " イベント "

    ''' <summary>選択行を戻り値に設定して閉じる</summary>
    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click

        ' With no selected record the form stays open and ReturnValue keeps whatever it held
        ' before.
        If spd01.SelectedRecordIndex = -1 Then
            Return
        End If

        Me.ReturnValue = spd01.MappingProvider("PlayerList").ExportDataTable().Rows(spd01.SelectedRecordIndex)

        Me.Close()
    End Sub

    ''' <summary>セルダブルクリックイベントです</summary>
    Private Sub spd01_CellDoubleClick(ByVal sender As Object, ByVal e As NC.Fx.Windows.Forms.FxSpread.CellEventArgs) Handles spd01.CellDoubleClick

        ' e.Row - 1 skips the title row.
        If e.Row < 1 Then Return
        Me.ReturnValue = spd01.MappingProvider("PlayerList").ExportDataTable().Rows(e.Row - 1)

        Me.Close()
    End Sub

    ''' <summary>戻るボタンをクリックした場合、閉じる</summary>
    Private Sub btn02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn02.Click
        Me.Close()
    End Sub

#End Region

    Private Sub SBP001_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' By the argument positions used in SBR016's key handler, btn01 sits on F9 and btn02 on
        ' F12.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, , , , , , , , , btn01, , , btn02)
    End Sub
End Class
