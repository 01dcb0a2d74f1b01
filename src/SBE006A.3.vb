Imports NC.Fx.Windows.Forms.FxSpread
Imports NC.Fx.Windows.Forms
Imports NC.Fx.Data

Partial Public Class SBE006A
    Inherits NCCommonLib.AbsInputForm

    ' ========================================================================== 
    ' コンストラクタ（試合番号）
    ' ========================================================================== 
    Public Sub New(ByVal gameNo As Integer)
        InitializeComponent()
        _GameNo = gameNo
        Transaction = New FxTransaction
    End Sub

    ' ========================================================================== 
    ' 画面ロード：試合情報と登録済の打順表の有無から登録/修正モードを決める
    ' ========================================================================== 
    Protected Overrides Sub OnLoad(ByVal e As EventArgs)
        MyBase.OnLoad(e)
        Me.Text = "打順表の編集・印刷"

        Dim dt As DataTable
        Using svc As New SBE006AService
            dt = svc.GetGameInfoList(_GameNo)
        End Using
        If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
            _GameDate = dt.Rows(0)("試合日").ToString()
            _TeamNoS = Integer.Parse(dt.Rows(0)("先攻チーム番号").ToString())
            _TeamNoK = Integer.Parse(dt.Rows(0)("後攻チーム番号").ToString())
            lbl02.Text = dt.Rows(0)("チーム名").ToString()
            lbl06.Text = dt.Rows(0)("チーム名2").ToString()
        End If
        ' Ｔ打順表 holds 30 player slots per team (背番号１..３０).
        _TeamMaxCnt = 30

        Dim dtDajyun As DataTable
        Using svc As New SBE006AService
            dtDajyun = svc.GetDajyunS(_GameNo, _GameDate)
        End Using
        If dtDajyun IsNot Nothing AndAlso dtDajyun.Rows.Count > 0 Then
            Me.CrudMode = FxForm.CrudModeArgs.Modify
            btnAdd.Enabled = False
            btnModify.Enabled = True
            btnDelete.Enabled = True
            _DajyunSSDt = Me.spd01.MappingProvider("SENPATSU").ExportDataTable
            _DajyunHSDt = Me.spd02.MappingProvider("HIKAE").ExportDataTable
            _DajyunSKDt = Me.spd03.MappingProvider("SENPATSU").ExportDataTable
            _DajyunHKDt = Me.spd04.MappingProvider("HIKAE").ExportDataTable
        Else
            Me.CrudMode = FxForm.CrudModeArgs.Add
            btnAdd.Enabled = True
            btnModify.Enabled = False
            btnDelete.Enabled = False
        End If
        Cmb001.SelectedIndex = 0
    End Sub

    ' ========================================================================== 
    ' 先発・控えのスプレッドに選手（背番号・氏名）が一人もいなければ False
    ' （印刷の呼出し元：すべてnullの場合＝Falseの場合は出力できない）
    ' ========================================================================== 
    Private Function IsSpreadNull(ByVal spdSenpatsu As NC.Fx.Windows.Forms.FxSpread.FxSpread, ByVal spdHikae As NC.Fx.Windows.Forms.FxSpread.FxSpread) As Boolean
        ' 先発: 背番号 column 2, 氏名 column 4 / 控え: 背番号 column 1, 氏名 column 3 (row 0 is the title).
        For i As Integer = 1 To spdSenpatsu.Rows.Count - 1
            If spdSenpatsu.Cells(i, 2).Value.ToString.Trim <> "" OrElse spdSenpatsu.Cells(i, 4).Value.ToString.Trim <> "" Then
                Return True
            End If
        Next
        For i As Integer = 1 To spdHikae.Rows.Count - 1
            If spdHikae.Cells(i, 1).Value.ToString.Trim <> "" OrElse spdHikae.Cells(i, 3).Value.ToString.Trim <> "" Then
                Return True
            End If
        Next
        Return False
    End Function

End Class
