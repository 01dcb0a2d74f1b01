' Stand-in for NC.Fx.Windows.Forms.EditControl: the input modes and permitted character kinds the
' designers give the Fx edit controls (and the grid's cells), and the rule deciding which typed
' characters they accept.
Namespace NC.Fx.Windows.Forms.EditControl

    ''' <summary>What kind of text an edit control takes (the designers' InputMode).</summary>
    Public Enum InputModeArgs
        None = 0
        Sentence = 1
        ImeSuspend = 2
        ChangeableIme = 3
        StringValidation = 4
        Kana = 5
        KanaFull = 6
        HanAlphabet = 7
        HanNumber = 8
        Numeric = 9
        IntegerSign = 10
        Digit = 11
        HANKAKUSU = 12
        NUMBER = 13
        HalfNumber = 14
        半角数字 = 15
        Mode_HanAlpha = 16
        AlphaNumeric = 17
        InputMode_AlphaNumeric = 18
        Half = 19
        Upper = 20
        AlphaOnly = 21
        Alphabet = 22
        FullHiragana = 23
    End Enum

    ''' <summary>Character kinds an edit control lets through (flags; 0 = no check).</summary>
    <System.Flags()>
    Public Enum PermitTypeArgs
        NoCheck = 0
        ''' <summary>Half-width letters A-Z, a-z.</summary>
        HanAlpha = &H1
        ''' <summary>Half-width digits 0-9.</summary>
        HanNumberOnly = &H100
        ''' <summary>Half-width marks (. , - ' / and the like).</summary>
        HanSymbol = &H100000
        Number_Hankaku = HanNumberOnly
        半角数字 = HanNumberOnly
        ''' <summary>Digits with sign and decimal point.</summary>
        Numeric = &H200000
        ''' <summary>Digits and the letter R.</summary>
        NumericR = &H400000
        ''' <summary>Digits and the colon of a time.</summary>
        Time = &H800000
        ''' <summary>Any half- or full-width character.</summary>
        HanZenkaku = &H1000000
        All = HanZenkaku
        ManyMany = HanZenkaku
    End Enum

    ''' <summary>Decides whether a typed character fits an edit control's InputMode and PermitType.</summary>
    Public NotInheritable Class InputRule

        Private Sub New()
        End Sub

        ''' <summary>True when <paramref name="ch"/> may be typed into a control with these settings.</summary>
        Public Shared Function Accepts(ch As Char, mode As InputModeArgs, permit As PermitTypeArgs, allowSpace As Boolean) As Boolean
            If Char.IsControl(ch) Then Return True
            If ch = " "c OrElse ch = ChrW(&H3000) Then
                If Not allowSpace Then Return False
            End If
            ' A time box (PermitType Time) takes its colon even where its mode takes digits only.
            If ch = ":"c AndAlso (permit And PermitTypeArgs.Time) <> 0 Then Return True
            If Not AcceptsMode(ch, mode) Then Return False
            Return AcceptsPermit(ch, permit)
        End Function

        ''' <summary>The character a control of this mode stores for a typed one (Upper: capital letters).</summary>
        Public Shared Function Convert(ch As Char, mode As InputModeArgs) As Char
            If mode = InputModeArgs.Upper Then Return Char.ToUpperInvariant(ch)
            Return ch
        End Function

        Private Shared Function IsHalfDigit(ch As Char) As Boolean
            Return ch >= "0"c AndAlso ch <= "9"c
        End Function

        Private Shared Function IsHalfAlpha(ch As Char) As Boolean
            Return (ch >= "A"c AndAlso ch <= "Z"c) OrElse (ch >= "a"c AndAlso ch <= "z"c)
        End Function

        Private Shared Function IsHalf(ch As Char) As Boolean
            Return AscW(ch) >= &H20 AndAlso AscW(ch) <= &H7E OrElse (AscW(ch) >= &HFF61 AndAlso AscW(ch) <= &HFF9F)
        End Function

        Private Shared Function AcceptsMode(ch As Char, mode As InputModeArgs) As Boolean
            Select Case mode
                Case InputModeArgs.Numeric, InputModeArgs.Digit, InputModeArgs.HANKAKUSU, InputModeArgs.NUMBER,
                     InputModeArgs.HalfNumber, InputModeArgs.HanNumber, InputModeArgs.半角数字
                    Return IsHalfDigit(ch)
                Case InputModeArgs.IntegerSign
                    Return IsHalfDigit(ch) OrElse ch = "-"c
                Case InputModeArgs.HanAlphabet, InputModeArgs.Mode_HanAlpha, InputModeArgs.AlphaNumeric,
                     InputModeArgs.InputMode_AlphaNumeric, InputModeArgs.Half, InputModeArgs.Upper
                    Return AscW(ch) >= &H20 AndAlso AscW(ch) <= &H7E
                Case InputModeArgs.AlphaOnly, InputModeArgs.Alphabet
                    Return IsHalfAlpha(ch) OrElse ch = " "c
                Case Else
                    Return True
            End Select
        End Function

        Private Shared Function AcceptsPermit(ch As Char, permit As PermitTypeArgs) As Boolean
            If permit = PermitTypeArgs.NoCheck OrElse (permit And PermitTypeArgs.HanZenkaku) <> 0 Then Return True
            If (permit And PermitTypeArgs.HanAlpha) <> 0 AndAlso IsHalfAlpha(ch) Then Return True
            If (permit And PermitTypeArgs.HanSymbol) <> 0 AndAlso IsHalf(ch) AndAlso Not IsHalfAlpha(ch) AndAlso Not IsHalfDigit(ch) Then Return True
            If (permit And PermitTypeArgs.HanNumberOnly) <> 0 AndAlso IsHalfDigit(ch) Then Return True
            If (permit And PermitTypeArgs.Numeric) <> 0 AndAlso (IsHalfDigit(ch) OrElse ch = "-"c OrElse ch = "."c) Then Return True
            If (permit And PermitTypeArgs.NumericR) <> 0 AndAlso (IsHalfDigit(ch) OrElse ch = "R"c OrElse ch = "r"c) Then Return True
            If (permit And PermitTypeArgs.Time) <> 0 AndAlso (IsHalfDigit(ch) OrElse ch = ":"c) Then Return True
            If ch = " "c Then Return True
            Return False
        End Function
    End Class

End Namespace
