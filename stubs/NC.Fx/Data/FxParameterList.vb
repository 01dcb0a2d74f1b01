' Stand-in for NC.Fx.Data.FxParameterList of the in-house framework NC.Fx: the named values a Dao
' hands to FxDao with its SQL (names without the ":" or "@" the SQL writes before them).

Namespace NC.Fx.Data

    Public Class FxParameterList
        Inherits List(Of FxParameter)

        Public Overloads Sub Add(ByVal name As String, ByVal type As System.Data.DbType, ByVal value As Object)
            MyBase.Add(New FxParameter(name, type, value))
        End Sub

        ''' <summary>The last value added under the name, case and width ignored; Nothing when none.</summary>
        Friend Function FindParameter(ByVal name As String) As FxParameter
            Dim key As String = JetSql.FoldName(name)
            For i As Integer = Me.Count - 1 To 0 Step -1
                If JetSql.FoldName(Me(i).Name) = key Then Return Me(i)
            Next
            Return Nothing
        End Function

    End Class

    Public Class FxParameter
        Public ReadOnly Name As String
        Public ReadOnly DbType As System.Data.DbType
        Public ReadOnly Value As Object

        Public Sub New(ByVal name As String, ByVal type As System.Data.DbType, ByVal value As Object)
            Me.Name = name
            Me.DbType = type
            Me.Value = value
        End Sub
    End Class

End Namespace
