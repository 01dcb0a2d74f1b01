' Stand-in for NC.Fx.Utilities.StringUtil: text-to-number helpers with a fallback value.
Namespace NC.Fx.Utilities

    Public NotInheritable Class StringUtil

        Private Sub New()
        End Sub

        ''' <summary>The number in <paramref name="s"/>, or <paramref name="defaultValue"/> when it holds none.</summary>
        Public Shared Function ParseDecimal(s As String, defaultValue As Decimal) As Decimal
            Dim d As Decimal
            If s IsNot Nothing AndAlso Decimal.TryParse(s.Trim(), System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.CurrentCulture, d) Then Return d
            Return defaultValue
        End Function

        ''' <summary>The whole number in <paramref name="s"/>, or <paramref name="defaultValue"/> when it holds none.</summary>
        Public Shared Function ParseInteger(s As String, defaultValue As Integer) As Integer
            Dim i As Integer
            If s IsNot Nothing AndAlso Integer.TryParse(s.Trim(), System.Globalization.NumberStyles.Integer, System.Globalization.CultureInfo.CurrentCulture, i) Then Return i
            Return defaultValue
        End Function
    End Class

End Namespace
