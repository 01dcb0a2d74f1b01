' Stand-in for the Jet engine's built-in functions (behind NC.Fx.Data.FxDao of the in-house framework
' NC.Fx): the VBA functions Jet SQL calls, registered on SQLite under the names JetSql gives them.

Namespace NC.Fx.Data

    Public NotInheritable Class JetFunctions

        Private Shared _registered As Boolean

        Private Sub New()
        End Sub

        ''' <summary>Registers the functions once; connections opened afterwards have them.</summary>
        Public Shared Sub Register()
            If _registered Then Return
            SyncLock GetType(JetFunctions)
                If _registered Then Return
                For Each t As Type In GetType(JetFunctions).Assembly.GetTypes()
                    If t.IsSubclassOf(GetType(JetFunction)) AndAlso Not t.IsAbstract Then SqliteFunction.RegisterFunction(t)
                Next
                _registered = True
            End SyncLock
        End Sub

        Friend Shared Function IsNull(ByVal v As Object) As Boolean
            Return v Is Nothing OrElse v Is DBNull.Value
        End Function

        ''' <summary>A value as Jet turns it into text (numbers with up to 15 digits, dates in the stored form).</summary>
        Friend Shared Function Text(ByVal v As Object) As String
            If TypeOf v Is Double Then Return DirectCast(v, Double).ToString("G15", CultureInfo.InvariantCulture)
            If TypeOf v Is DateTime Then Return JetSql.FormatStoredDate(DirectCast(v, DateTime))
            If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A value as a number; text that is no number is Jet's "Type mismatch".</summary>
        Friend Shared Function Num(ByVal v As Object) As Double
            If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double Then Return Convert.ToDouble(v)
            Dim d As Double
            If TryNumber(Text(v), d) Then Return d
            Throw New InvalidCastException("Type mismatch")
        End Function

        Friend Shared Function TryNumber(ByVal s As String, ByRef d As Double) As Boolean
            s = s.Trim().Normalize(NormalizationForm.FormKC)
            Return s.Length > 0 AndAlso Double.TryParse(s, NumberStyles.Float Or NumberStyles.AllowThousands, CultureInfo.InvariantCulture, d)
        End Function

        Friend Shared Function Whole(ByVal d As Double, ByVal original As Object) As Object
            If TypeOf original Is Double Then Return d
            If d >= Long.MinValue AndAlso d <= Long.MaxValue Then Return CLng(d)
            Return d
        End Function

        ''' <summary>A condition's truth: Jet's True is -1, any non-zero number is true, Null is false.</summary>
        Friend Shared Function Truth(ByVal v As Object) As Boolean
            If IsNull(v) Then Return False
            Dim d As Double
            If TypeOf v Is String Then Return TryNumber(DirectCast(v, String), d) AndAlso d <> 0
            Return Convert.ToDouble(v) <> 0
        End Function

        ''' <summary>Jet's '+': Null if either side is Null, text joined when both are text, else the sum.</summary>
        Friend Shared Function Plus(ByVal a As Object, ByVal b As Object) As Object
            If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
            If TypeOf a Is String AndAlso TypeOf b Is String Then Return DirectCast(a, String) & DirectCast(b, String)
            If TypeOf a Is Long AndAlso TypeOf b Is Long Then Return DirectCast(a, Long) + DirectCast(b, Long)
            Return Num(a) + Num(b)
        End Function

        ''' <summary>VBA's Val: the number at the start of the text, 0 when there is none.</summary>
        Friend Shared Function Val(ByVal s As String) As Object
            Dim sb As New StringBuilder()
            Dim seenDot As Boolean = False
            For Each c As Char In s
                If c = " "c OrElse c = ChrW(9) Then Continue For
                If Char.IsDigit(c) AndAlso AscW(c) < 128 Then
                    sb.Append(c)
                ElseIf c = "."c AndAlso Not seenDot Then
                    seenDot = True
                    sb.Append(c)
                ElseIf (c = "-"c OrElse c = "+"c) AndAlso sb.Length = 0 Then
                    sb.Append(c)
                Else
                    ' An exponent or a &H/&O prefix stops the scan here, so "1E3" gives 1, while
                    ' VBA's Val reads them: "1E3" gives 1000 and "&HFF" gives 255.
                    Exit For
                End If
            Next
            Dim d As Double
            If Not Double.TryParse(sb.ToString(), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then d = 0
            ' Whole results come back as Long here, while VBA's Val always returns a Double.
            If d = Math.Floor(d) AndAlso Not seenDot AndAlso Math.Abs(d) < Long.MaxValue Then Return CLng(d)
            Return d
        End Function

        ''' <summary>VBA's StrConv for the conversions a query can ask: upper, lower, proper, wide, narrow.</summary>
        Friend Shared Function StrConv(ByVal s As String, ByVal conversion As Integer) As String
            If (conversion And 1) <> 0 Then s = s.ToUpperInvariant()
            If (conversion And 2) <> 0 Then s = s.ToLowerInvariant()
            If (conversion And 3) = 3 Then s = CultureInfo.InvariantCulture.TextInfo.ToTitleCase(s.ToLowerInvariant())
            Dim sb As New StringBuilder(s.Length)
            For Each c As Char In s
                Dim code As Integer = AscW(c)
                If (conversion And 4) <> 0 AndAlso code >= &H21 AndAlso code <= &H7E Then
                    sb.Append(ChrW(code + &HFEE0))
                ElseIf (conversion And 4) <> 0 AndAlso code = &H20 Then
                    sb.Append(ChrW(&H3000))
                ElseIf (conversion And 8) <> 0 AndAlso code >= &HFF01 AndAlso code <= &HFF5E Then
                    sb.Append(ChrW(code - &HFEE0))
                ElseIf (conversion And 8) <> 0 AndAlso code = &H3000 Then
                    sb.Append(" "c)
                Else
                    sb.Append(c)
                End If
            Next
            s = sb.ToString()
            If (conversion And 4) <> 0 Then s = s.Normalize(NormalizationForm.FormKC).Replace(" ", ChrW(&H3000))
            Return s
        End Function

        ''' <summary>VBA's Format for the date/time and number patterns queries use.</summary>
        Friend Shared Function Format(ByVal v As Object, ByVal fmt As String) As Object
            Dim d As Double
            ' Any d, n, s, y or h makes this a date pattern, even inside a named format, so VBA's
            ' named number formats such as "Standard", "Fixed", "Percent" or "Currency" are not
            ' applied here as VBA applies them.
            Dim isDatePattern As Boolean = fmt.IndexOfAny(New Char() {"y"c, "Y"c, "h"c, "H"c, "n"c, "N"c, "d"c, "D"c, "s"c, "S"c}) >= 0 OrElse fmt.ToLowerInvariant().Contains("mm")
            Dim dt As DateTime
            If isDatePattern Then
                If TypeOf v Is DateTime Then
                    dt = DirectCast(v, DateTime)
                ElseIf Not JetSql.TryParseDate(Text(v), dt) Then
                    Return Text(v)
                End If
                Return FormatDate(dt, fmt)
            End If
            If fmt.Length = 0 Then Return Text(v)
            If (TypeOf v Is Long OrElse TypeOf v Is Double) OrElse TryNumber(Text(v), d) Then
                Return Num(v).ToString(fmt, CultureInfo.InvariantCulture)
            End If
            Return Text(v)
        End Function

        Private Shared Function FormatDate(ByVal dt As DateTime, ByVal fmt As String) As String
            Dim sb As New StringBuilder()
            Dim i As Integer = 0
            Dim lastWasHour As Boolean = False
            While i < fmt.Length
                Dim c As Char = Char.ToLowerInvariant(fmt(i))
                Dim j As Integer = i
                While j < fmt.Length AndAlso Char.ToLowerInvariant(fmt(j)) = c
                    j += 1
                End While
                Dim run As Integer = j - i
                Select Case c
                    Case "y"c
                        ' A single y gives the two-digit year here, while in VBA y is the day of
                        ' the year and only yy gives the two-digit year.
                        sb.Append(If(run >= 3, dt.Year.ToString("0000"), (dt.Year Mod 100).ToString("00")))
                    Case "m"c
                        ' after an hour, m is minutes; elsewhere it is the month
                        Dim v As Integer = If(lastWasHour, dt.Minute, dt.Month)
                        ' Runs longer than two give the padded number here, where VBA's mmm and
                        ' mmmm give the month's abbreviated and full name.
                        sb.Append(If(run >= 2, v.ToString("00"), v.ToString()))
                    Case "d"c
                        ' Likewise ddd and dddd give the day number here, not VBA's weekday names,
                        ' and ddddd and dddddd are not VBA's short and long date.
                        sb.Append(If(run >= 2, dt.Day.ToString("00"), dt.Day.ToString()))
                    Case "h"c
                        sb.Append(If(run >= 2, dt.Hour.ToString("00"), dt.Hour.ToString()))
                    Case "n"c
                        sb.Append(If(run >= 2, dt.Minute.ToString("00"), dt.Minute.ToString()))
                    Case "s"c
                        sb.Append(If(run >= 2, dt.Second.ToString("00"), dt.Second.ToString()))
                    Case Else
                        sb.Append(fmt, i, run)
                End Select
                If c = "h"c Then
                    lastWasHour = True
                ElseIf c = "y"c OrElse c = "d"c OrElse c = "m"c OrElse c = "s"c OrElse c = "n"c Then
                    lastWasHour = False
                End If
                i = j
            End While
            Return sb.ToString()
        End Function

    End Class

    ''' <summary>A Jet function: a Jet error becomes the SQL error of the statement.</summary>
    Public MustInherit Class JetFunction
        Inherits SqliteFunction

        Public NotOverridable Overrides Function Invoke(ByVal args() As Object) As Object
            Try
                Dim r As Object = Run(args)
                If r Is Nothing Then Return DBNull.Value
                Return r
            Catch ex As Exception
                Return ex
            End Try
        End Function

        Protected MustOverride Function Run(ByVal args() As Object) As Object

        Protected Shared Function IsNull(ByVal v As Object) As Boolean
            Return JetFunctions.IsNull(v)
        End Function

        Protected Shared Function Text(ByVal v As Object) As String
            Return JetFunctions.Text(v)
        End Function

        Protected Shared Function Num(ByVal v As Object) As Double
            Return JetFunctions.Num(v)
        End Function

        Protected Shared Function Whole(ByVal d As Double, ByVal original As Object) As Object
            Return JetFunctions.Whole(d, original)
        End Function

        Protected Shared Function Truth(ByVal v As Object) As Boolean
            Return JetFunctions.Truth(v)
        End Function
    End Class

    <SqliteFunction(Name:="jet_isnull", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class IsNullFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            Return If(IsNull(args(0)), -1L, 0L)
        End Function
    End Class

    <SqliteFunction(Name:="jet_left", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class LeftFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim s As String = Text(args(0)) : Dim n As Integer = CInt(Num(args(1)))
            ' A negative length gives "" here, while VBA's Left raises "Invalid procedure call".
            Return If(n >= s.Length, s, s.Substring(0, Math.Max(0, n)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_right", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class RightFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim s As String = Text(args(0)) : Dim n As Integer = CInt(Num(args(1)))
            ' A negative length gives "" here, while VBA's Right raises "Invalid procedure call".
            Return If(n >= s.Length, s, s.Substring(s.Length - Math.Max(0, n)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_mid", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class MidFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim s As String = Text(args(0)) : Dim start As Integer = CInt(Num(args(1))) - 1
            If start >= s.Length Then Return ""
            Dim n As Integer = If(args.Length > 2, CInt(Num(args(2))), s.Length - start)
            Return s.Substring(start, Math.Min(n, s.Length - start))
        End Function
    End Class

    <SqliteFunction(Name:="jet_len", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class LenFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return CLng(Text(args(0)).Length)
        End Function
    End Class

    <SqliteFunction(Name:="jet_instr", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class InStrFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            Dim start As Integer = 1
            Dim a As Object = args(0), b As Object = If(args.Length > 1, args(1), DBNull.Value)
            If args.Length > 2 Then start = CInt(Num(args(0))) : a = args(1) : b = args(2)
            If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
            Dim s As String = Text(a)
            If start > s.Length + 1 Then Return 0L
            Return CLng(s.IndexOf(Text(b), start - 1, StringComparison.OrdinalIgnoreCase) + 1)
        End Function
    End Class

    <SqliteFunction(Name:="jet_format", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class FormatFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Format(args(0), If(args.Length > 1 AndAlso Not IsNull(args(1)), Text(args(1)), ""))
        End Function
    End Class

    <SqliteFunction(Name:="jet_val", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class ValFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.Val(Text(args(0)))
        End Function
    End Class

    <SqliteFunction(Name:="jet_cint", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class CIntFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim d As Double = Num(args(0))
            d = Math.Round(d, MidpointRounding.ToEven)
            If d < Short.MinValue OrElse d > Short.MaxValue Then Throw New OverflowException("Overflow")
            Return CLng(d)
        End Function
    End Class

    <SqliteFunction(Name:="jet_clng", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class CLngFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim d As Double = Num(args(0))
            d = Math.Round(d, MidpointRounding.ToEven)
            If d < Integer.MinValue OrElse d > Integer.MaxValue Then Throw New OverflowException("Overflow")
            Return CLng(d)
        End Function
    End Class

    <SqliteFunction(Name:="jet_cdbl", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class CDblFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return Num(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="jet_cstr", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class CStrFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            ' Null passes through here, while VBA's CStr raises "Invalid use of Null". So do its
            ' CInt, CLng, CDbl and CDate, which the classes above also let Null through.
            If IsNull(args(0)) Then Return DBNull.Value
            Return Text(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="jet_cdate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class CDateFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim d As DateTime
            If JetSql.TryParseDate(Text(args(0)), d) Then Return JetSql.FormatStoredDate(d)
            Throw New InvalidCastException("Type mismatch")
        End Function
    End Class

    <SqliteFunction(Name:="jet_int", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class IntFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return Whole(Math.Floor(Num(args(0))), args(0))
        End Function
    End Class

    <SqliteFunction(Name:="jet_fix", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class FixFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return Whole(Math.Truncate(Num(args(0))), args(0))
        End Function
    End Class

    <SqliteFunction(Name:="jet_nz", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class NzFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If Not IsNull(args(0)) Then Return args(0)
            Return If(args.Length > 1, args(1), CObj(""))
        End Function
    End Class

    <SqliteFunction(Name:="jet_switch", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class SwitchFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            ' A last condition without a value is skipped here, while VBA's Switch raises an error
            ' when its arguments are not in pairs.
            For i As Integer = 0 To args.Length - 2 Step 2
                If Truth(args(i)) Then Return args(i + 1)
            Next
            Return DBNull.Value
        End Function
    End Class

    <SqliteFunction(Name:="jet_strconv", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class StrConvFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return JetFunctions.StrConv(Text(args(0)), CInt(Num(args(1))))
        End Function
    End Class

    <SqliteFunction(Name:="jet_round", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class RoundFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim digits As Integer = If(args.Length > 1, CInt(Num(args(1))), 0)
            Dim d As Double = Math.Round(Num(args(0)), digits, MidpointRounding.ToEven)
            Return If(digits = 0, Whole(d, args(0)), CObj(d))
        End Function
    End Class

    <SqliteFunction(Name:="jet_space", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class SpaceFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return New String(" "c, CInt(Num(args(0))))
        End Function
    End Class

    <SqliteFunction(Name:="jet_str", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class StrFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Dim d As Double = Num(args(0))
            Return If(d >= 0, " ", "") & Text(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="jet_cat", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend Class CatFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            Dim sb As New System.Text.StringBuilder()
            For Each a As Object In args
                ' When every argument is Null this yields "" here, whereas VBA's & gives Null when
                ' both sides are Null.
                If Not IsNull(a) Then sb.Append(Text(a))
            Next
            Return sb.ToString()
        End Function
    End Class

    <SqliteFunction(Name:="jet_key", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class KeyFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            If IsNull(args(0)) Then Return DBNull.Value
            Return Text(args(0))
        End Function
    End Class

    <SqliteFunction(Name:="jet_plus", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class PlusFn
        Inherits JetFunction
        Protected Overrides Function Run(ByVal args() As Object) As Object
            Return JetFunctions.Plus(args(0), args(1))
        End Function
    End Class

End Namespace
