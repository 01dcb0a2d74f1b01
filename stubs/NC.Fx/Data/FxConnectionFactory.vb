' Stand-in for the connection handling of NC.Fx.Data (in-house framework NC.Fx): the named connection
' of the program's App.config, opened on the SQLite file that replaces the Jet data file.

Namespace NC.Fx.Data

    Public NotInheritable Class FxConnectionFactory

        ''' <summary>The connection name FxDao.New() and FxTransaction.New() use.</summary>
        Public Const DefaultName As String = "Zcx"

        ''' <summary>Test seam: when set, every named connection opens this data file instead.</summary>
        Public Shared Property DataFileOverride As String

        Private Sub New()
        End Sub

        ''' <summary>The data file a connection name points at (Data Source of App.config, relative to the exe's folder).</summary>
        Public Shared Function DataFile(ByVal connectionDefinitionName As String) As String
            If Not String.IsNullOrEmpty(DataFileOverride) Then Return DataFileOverride
            If String.IsNullOrEmpty(connectionDefinitionName) Then connectionDefinitionName = DefaultName
            Dim setting As ConnectionStringSettings = ConfigurationManager.ConnectionStrings(connectionDefinitionName)
            If setting Is Nothing Then
                Throw New ConfigurationErrorsException("connection string '" & connectionDefinitionName & "' is not in the application's config file")
            End If
            Dim builder As New System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = setting.ConnectionString
            Return ResolvePath(CStr(builder("Data Source")))
        End Function

        ''' <summary>A path written with "\" or relative to the exe's folder, as a full path here.</summary>
        Public Shared Function ResolvePath(ByVal path As String) As String
            path = path.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.Path.IsPathRooted(path) Then path = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, path)
            Return IO.Path.GetFullPath(path)
        End Function

        ''' <summary>Opens the named connection with the Jet functions registered.</summary>
        Public Shared Function Open(ByVal connectionDefinitionName As String) As SqliteConnection
            Return OpenFile(DataFile(connectionDefinitionName))
        End Function

        ''' <summary>Opens a data file of this program (an existing SQLite file) with the Jet functions registered.</summary>
        Public Shared Function OpenFile(ByVal file As String) As SqliteConnection
            If Not IO.File.Exists(file) Then Throw New FileNotFoundException("data file not found", file)
            JetFunctions.Register()
            Dim cn As New SqliteConnection("Data Source=" & file & ";Version=3;")
            cn.Open()
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = "PRAGMA busy_timeout = 5000"
                cmd.ExecuteNonQuery()
            End Using
            Return cn
        End Function

    End Class

End Namespace
