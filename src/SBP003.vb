''' <summary>
''' A text editor form that opens with the text passed to the constructor, checks it on every change
''' against a 245-character limit and a seven-line limit, and hands it back through ReturnValue only
''' when both limits are met. The TextChanged handler fills or clears the two error labels, and the
''' confirm button reads those labels to decide whether to close or show a message. Cancel closes
''' with ReturnValue set to Nothing.
''' </summary>
Public Class SBP003

    Public _Sokuho As String = String.Empty

    Public Sub New(ByVal sokuho As String)

        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        _Sokuho = sokuho

    End Sub

    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        ' フォームタイトル表示
        Me.Text = "戦評内容編集"

        ' 保持した戦評内容をセット
        txt01.Value = _Sokuho
        ' The check results are discarded here, so the count labels show the starting counts but
        ' the error labels stay as they are until the text first changes.
        chk_txtLength()
        chk_gyoCount()


    End Sub

    Private Sub btn01_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn01.Click

        ' Both labels are empty only if both checks passed on the last text change.
        If lblNOKORIErr.Text = "" And lblGyoErr.Text = "" Then
            '文字数が少なくとも０以上の時
            ReturnValue = txt01.Value
            Me.Close()
        Else
            '文字数オーバーの時は赤色
            If lblNOKORIErr.Text <> "" Then
                txt01.SetError(MessageProvider("E0019", "500"))
                MessageProvider("E0019", "全角２４５").Show()
                Return
            ElseIf lblGyoErr.Text <> "" Then
                txt01.SetError(MessageProvider("E0080", "7"))
                MessageProvider("E0080", "7").Show()
                Return
            End If
        End If


    End Sub

    Private Sub btn02_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn02.Click
        ReturnValue = Nothing
        Me.Close()
    End Sub

    Private Sub SBP003_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The shared helper is given btn02 and btn01 in fixed argument positions, so key presses
        ' can trigger cancel and confirm.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, btn02, Nothing, Nothing, Nothing, btn01, Nothing, Nothing, Nothing)
    End Sub

    Private Sub txt01_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt01.TextChanged
        If chk_txtLength() = False Then
            txt01.SetError(MessageProvider("E0019", "500"))
            lblNOKORIErr.Text = "全角２４５文字以内で入力してください"
        Else
            lblNOKORIErr.Text = ""
        End If
        let_Kaigyo()
        If chk_gyoCount() = False Then
            txt01.SetError(MessageProvider("E0080", "7"))
            lblGyoErr.Text = "７行以内で入力してください"
        Else
            lblGyoErr.Text = ""

        End If

        ' Error marks and colours are reset only when both checks pass, so one failing limit keeps
        ' the error shown.
        If lblNOKORIErr.Text = "" And lblGyoErr.Text = "" Then
            txt01.ClearError()
            txt01.BackColor = Color.White
            txt01.ForeColor = Color.Black
        End If
    End Sub

    Private Function chk_txtLength() As Boolean

        chk_txtLength = False
        Dim _len As Double = 0
        ' This is the remaining allowance, for example 250 characters gives -5 and the check
        ' fails.
        _len = 245 - txt01.Text.Length

        lblNOKORI.Text = txt01.Text.Length

        If Integer.Parse(_len) >= 0 Then
            chk_txtLength = True
        End If

    End Function

    Private Sub let_Kaigyo()

    End Sub
    ''' <summary>
    ''' 行数計算
    ''' </summary>
    ''' <returns></returns>
    ''' <remarks>
    ''' 元のロジック変更
    ''' </remarks>
    Private Function chk_gyoCount() As Boolean
        Const w_charCountMax As Integer = 50    '１行の文字数
        Dim w_lineCount As Integer = 0          '現在何行か
        Dim w_nextCount As Integer = 0          '次の行
        Dim w_gyouCount As Double = 0           '文字数
        chk_gyoCount = False

        ' Each line counts ceiling(length/50) display rows and an empty line counts as one, so
        ' lines of 120, 0 and 30 characters give 3+1+1=5.
        For i As Integer = 0 To txt01.Lines.Length - 1    'lines.length　で行数の取得
            w_gyouCount = txt01.Lines(i).Length             '各行文字数計測
            w_nextCount = Math.Ceiling(w_gyouCount / w_charCountMax)  ' 列方向

            If w_gyouCount = 0 Then
                w_lineCount = w_lineCount + w_nextCount + 1     '改行＋１行分計算　
            Else
                w_lineCount = w_lineCount + w_nextCount
            End If
        Next

        lblGyo.Text = w_lineCount

        If w_lineCount <= 7 Then
            chk_gyoCount = True
        End If

    End Function

End Class
