''' <summary>A fresh data file made from the shipped schema (DB/schema.sql), which FxDao opens while the test runs.</summary>
Public Class TestDatabase
    Implements IDisposable

    Public ReadOnly DataFile As String

    Public Sub New()
        DataFile = Path.Combine(Path.GetTempPath(), "datalayer_" & Guid.NewGuid().ToString("N") & ".mdb")
        Execute(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "schema.sql")))
        FxConnectionFactory.DataFileOverride = DataFile
    End Sub

    ''' <summary>Runs SQLite SQL on the file directly (test data in, results out).</summary>
    Public Function Execute(sql As String) As Integer
        Using cn As New SqliteConnection("Data Source=" & DataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteNonQuery()
            End Using
        End Using
    End Function

    Public Function Scalar(sql As String) As Object
        Using cn As New SqliteConnection("Data Source=" & DataFile & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = sql
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>Calls a Friend or Private member of the program's classes (by name and argument count).</summary>
    Public Shared Function CallFriend(target As Object, name As String, ParamArray args() As Object) As Object
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic
        For Each m As MethodInfo In target.GetType().GetMethods(flags)
            If m.Name = name AndAlso m.GetParameters().Length = args.Length Then
                Try
                    Return m.Invoke(target, args)
                Catch ex As TargetInvocationException
                    Throw ex.InnerException
                End Try
            End If
        Next
        Throw New MissingMethodException(target.GetType().Name, name)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        FxConnectionFactory.DataFileOverride = Nothing
        File.Delete(DataFile)
    End Sub

End Class
