Imports NC.Fx.Windows.Forms
Imports NC.Fx.Data

Partial Public Class SBE020
    Inherits NCCommonLib.AbsInputForm

    ' ========================================================================== 
    ' コンストラクタ（試合番号）
    ' ========================================================================== 
    Public Sub New(ByVal gameNo As Integer)
        InitializeComponent()
        Me.GameNo = gameNo
    End Sub

End Class
