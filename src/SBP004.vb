''' <summary>
''' 特記事項 (special-notes) edit dialog: the constructor receives the starting text, OnLoad puts it in
''' txt01, and each text change checks total length (95 characters) and wrapped line count (2
''' lines). The checks write counts into labels and messages into the error labels. The confirm
''' button reads only those error labels, so its result depends on TextChanged having run. Confirm
''' hands the text back through ReturnValue and closes the form, cancel returns Nothing, and
''' function keys are routed to the two buttons.
''' </summary>
Public Class SBP004

    ''' <summary>
    ''' Text passed to the constructor, shown in txt01 when the form loads.
    ''' </summary>
    Public _Sokuho As String = String.Empty

    ''' <summary>
    ''' コンストラクタ
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal sokuho As String)

        ' この呼び出しは、Windows フォーム デザイナによって必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で、初期化を追加します。
        _Sokuho = sokuho
    End Sub

    ''' <summary>
    ''' フォームロード時処理
    ''' </summary>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        MyBase.OnLoad(e)

        '画面タイトルに処理名を設定
        Me.Text = "特記事項編集"

        ' The checks after this line refresh the count labels, but their Boolean results are
        ' discarded, so only txt01_TextChanged fills the error labels.
        Me.txt01.Value = _Sokuho

        ' 文字数チェック
        chk_txtLength()

        'TextBoxの文字数が２行を超えないかチェックします.
        chk_gyoCount()

    End Sub

    ''' <summary>
    ''' 確定処理
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub btn01_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn01.Click

        ' The length error takes priority over the line error, so only one message is shown per
        ' click.
        If Me.lblNOKORIErr.Text = "" And Me.lblGyoErr.Text = "" Then

            Me.ReturnValue = Me.txt01.Value
            Me.Close()

        ElseIf Me.lblNOKORIErr.Text <> "" Then

            Me.txt01.SetError(Me.MessageProvider("E0019", "95"))
            Me.MessageProvider("E0019", "全角９５").Show()
            Exit Sub

        ElseIf Me.lblGyoErr.Text <> "" Then
            Me.txt01.SetError(Me.MessageProvider("E0080", "2"))
            Me.MessageProvider("E0080", "2").Show()
            Exit Sub
        End If

    End Sub

    Private Sub btn02_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn02.Click
        ' Nothing, rather than a string, marks a cancel, so it differs from confirming empty text.
        Me.ReturnValue = Nothing
        Me.Close()
    End Sub

    Private Sub SBP003_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Passes btn02 and btn01 in fixed argument positions so the shared helper can map function
        ' keys to cancel and confirm.
        NCCommonLib.NCCommon.functionKey_ButtonClick(e, Nothing, Nothing, Nothing, Nothing, btn02, Nothing, Nothing, Nothing, btn01, Nothing, Nothing, Nothing)
    End Sub


#Region "PresentationMethod.vb"
    ''' <summary>
    ''' TextChangedイベントのメソッド
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>

    Private Sub txt01_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txt01.TextChanged
        '文字数チェック
        If Me.chk_txtLength() = False Then

            ' The length check runs before the line check, and colours are reset only when both
            ' error labels end up empty.
            Me.txt01.SetError(Me.MessageProvider("E0019", "95"))
            Me.lblNOKORIErr.Text = "全角９５文字以内で入力してください"

        Else
            Me.lblNOKORIErr.Text = ""
        End If

        Me.let_Kaigyo()

        If Me.chk_gyoCount() = False Then

            Me.txt01.SetError(Me.MessageProvider("E0080", "2"))
            Me.lblGyoErr.Text = "２行以内で入力してください"

        Else
            Me.lblGyoErr.Text = ""
        End If


        If Me.lblNOKORIErr.Text = "" And Me.lblGyoErr.Text = "" Then
            Me.txt01.ClearError()
            Me.txt01.BackColor = Color.White
            Me.txt01.ForeColor = Color.Black
        End If
    End Sub

    ''' <summary>
    ''' 文字数チェックメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Function chk_txtLength() As Boolean

        Dim Flg As Boolean = False

        Dim mojisu As Double = 0

        ' For example, 100 characters gives 95 − 100 = −5, so the check fails, while exactly 95
        ' characters gives 0 and passes.
        mojisu = (95 - Me.txt01.Text.Length())
        Me.lblNOKORI.Text = Me.txt01.Text.Length()

        If Integer.Parse(mojisu) >= 0 Then
            Flg = True
        End If

        Return Flg
    End Function

    Private Sub let_Kaigyo()

    End Sub


    ''' <summary>
    ''' 行数チェックメソッド
    ''' </summary>
    ''' <remarks></remarks>
    Private Function chk_gyoCount() As Boolean
        Dim gyo As Integer = 0

        'TextBoxの行の文字数
        Dim gyosuu As Double
        'TextBoxの列文字数
        Dim lenmoji As Integer = 50

        '行数
        Dim ct As Integer = 0
        Dim gyoCount As Integer = 0

        'リターン値用
        Dim Flg As Boolean = False

        ' Each line counts as ceiling(length / 50) rows and an empty line as one row: lines of 60
        ' and 0 characters give 2 + 1 = 3 rows and fail, while a single 100-character line gives 2
        ' and passes.
        For i As Integer = 0 To Me.txt01.Lines.Length - 1

            gyosuu = Me.txt01.Lines(i).Length()

            ct = Math.Ceiling(gyosuu / lenmoji)

            If gyosuu = 0 Then

                gyo = gyo + ct + 1
            Else

                gyo = gyo + ct

            End If
        Next

        Me.lblGyo.Text = gyo

        If gyo <= 2 Then
            Flg = True
        End If

        Return Flg
    End Function

#End Region

End Class
