' Stand-in for the Jet engine's name matching (behind NC.Fx.Data.FxDao of the in-house framework NC.Fx):
' the tables and columns of a data file, found by any width, kana form or case of their names.

Namespace NC.Fx.Data

    Public Class JetSchema

        Private ReadOnly _tables As New Dictionary(Of String, String)(StringComparer.Ordinal)            ' fold → name
        Private ReadOnly _columns As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.Ordinal) ' table → fold → name
        Private ReadOnly _dateColumns As New Dictionary(Of String, HashSet(Of String))(StringComparer.Ordinal)      ' table → folds
        Private ReadOnly _allColumns As New Dictionary(Of String, String)(StringComparer.Ordinal)       ' fold → name (first seen)
        Private ReadOnly _columnTypes As New Dictionary(Of String, String)(StringComparer.Ordinal)      ' fold → declared type (first seen)
        Private ReadOnly _tableColumnTypes As New Dictionary(Of String, Dictionary(Of String, String))(StringComparer.Ordinal) ' table → fold → declared type
        Private ReadOnly _columnOrder As New Dictionary(Of String, List(Of String))(StringComparer.Ordinal)  ' table → names in order

        Private Shared ReadOnly Cache As New Dictionary(Of String, KeyValuePair(Of Long, JetSchema))(StringComparer.Ordinal)

        ''' <summary>The schema of the connection's data file, read again whenever the file's schema changed.</summary>
        Public Shared Function [Of](ByVal cn As SqliteConnection) As JetSchema
            Dim version As Long
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = "PRAGMA schema_version"
                version = Convert.ToInt64(cmd.ExecuteScalar())
            End Using
            Dim key As String = cn.DataSource & "|" & cn.ConnectionString
            SyncLock Cache
                Dim hit As KeyValuePair(Of Long, JetSchema)
                If Cache.TryGetValue(key, hit) AndAlso hit.Key = version Then Return hit.Value
                Dim schema As New JetSchema(cn)
                Cache(key) = New KeyValuePair(Of Long, JetSchema)(version, schema)
                Return schema
            End SyncLock
        End Function

        Private Sub New(ByVal cn As SqliteConnection)
            Dim names As New List(Of String)
            Using cmd As SqliteCommand = cn.CreateCommand()
                cmd.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%'"
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    While rd.Read()
                        names.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            For Each table As String In names
                _tables(JetSql.FoldName(table)) = table
                Dim cols As New Dictionary(Of String, String)(StringComparer.Ordinal)
                Dim dates As New HashSet(Of String)(StringComparer.Ordinal)
                Dim types As New Dictionary(Of String, String)(StringComparer.Ordinal)
                Dim order As New List(Of String)
                Using cmd As SqliteCommand = cn.CreateCommand()
                    cmd.CommandText = "PRAGMA table_info(" & JetSql.Quote(table) & ")"
                    Using rd As SqliteDataReader = cmd.ExecuteReader()
                        While rd.Read()
                            Dim col As String = rd.GetString(1)
                            Dim type As String = If(rd.IsDBNull(2), "", rd.GetString(2)).ToUpperInvariant()
                            Dim fold As String = JetSql.FoldName(col)
                            cols(fold) = col
                            types(fold) = type
                            order.Add(col)
                            If Not _allColumns.ContainsKey(fold) Then _allColumns(fold) = col
                            If Not _columnTypes.ContainsKey(fold) Then _columnTypes(fold) = type
                            If type.Contains("DATE") OrElse type.Contains("TIME") Then dates.Add(fold)
                        End While
                    End Using
                End Using
                _columns(table) = cols
                _dateColumns(table) = dates
                _tableColumnTypes(table) = types
                _columnOrder(table) = order
            Next
        End Sub

        ''' <summary>The schema spelling of a table name written in any width; Nothing when no such table.</summary>
        Public Function TableName(ByVal name As String) As String
            Dim table As String = Nothing
            _tables.TryGetValue(JetSql.FoldName(name), table)
            Return table
        End Function

        ''' <summary>True when the name is a table or column of the file in some spelling.</summary>
        Public Function IsKnown(ByVal name As String) As Boolean
            Dim fold As String = JetSql.FoldName(name)
            Return _tables.ContainsKey(fold) OrElse _allColumns.ContainsKey(fold)
        End Function

        ''' <summary>
        ''' The schema spelling of a table or column name written in another width or kana form, looked up
        ''' first among the given tables; Nothing when the name is already spelled as SQLite finds it.
        ''' </summary>
        Public Function Resolve(ByVal name As String, ByVal tables As ICollection(Of String)) As String
            Dim fold As String = JetSql.FoldName(name)
            Dim found As String = Nothing
            If _tables.TryGetValue(fold, found) Then Return Differs(name, found)
            For Each table As String In tables
                Dim cols As Dictionary(Of String, String) = Nothing
                If _columns.TryGetValue(table, cols) AndAlso cols.TryGetValue(fold, found) Then Return Differs(name, found)
            Next
            If _allColumns.TryGetValue(fold, found) Then Return Differs(name, found)
            Return Nothing
        End Function

        ''' <summary>The declared type of a column of that name in the file ("" when none).</summary>
        Public Function DeclaredType(ByVal name As String) As String
            Dim type As String = ""
            _columnTypes.TryGetValue(JetSql.FoldName(name), type)
            Return type
        End Function

        ''' <summary>The declared type of the table's column (any spelling); Nothing when the table has no such column.</summary>
        Public Function ColumnTypeOf(ByVal table As String, ByVal column As String) As String
            Dim types As Dictionary(Of String, String) = Nothing
            Dim type As String = Nothing
            If table IsNot Nothing AndAlso _tableColumnTypes.TryGetValue(table, types) Then types.TryGetValue(JetSql.FoldName(column), type)
            Return type
        End Function

        ''' <summary>The table's column names in their order (empty when no such table).</summary>
        Public Function ColumnsOf(ByVal table As String) As IList(Of String)
            Dim order As List(Of String) = Nothing
            If table IsNot Nothing AndAlso _columnOrder.TryGetValue(table, order) Then Return order
            Return New List(Of String)
        End Function

        Private Shared Function Differs(ByVal name As String, ByVal found As String) As String
            If String.Equals(name, found, StringComparison.OrdinalIgnoreCase) Then Return Nothing
            Return found
        End Function

        ''' <summary>True when, in the given tables that have the column, it holds Date/Time values.</summary>
        Public Function IsDateColumn(ByVal name As String, ByVal tables As ICollection(Of String)) As Boolean
            Dim fold As String = JetSql.FoldName(name)
            Dim seen As Boolean = False
            For Each table As String In tables
                If table Is Nothing Then Continue For
                Dim cols As Dictionary(Of String, String) = Nothing
                If Not _columns.TryGetValue(table, cols) OrElse Not cols.ContainsKey(fold) Then Continue For
                If Not _dateColumns(table).Contains(fold) Then Return False
                seen = True
            Next
            Return seen
        End Function

        ''' <summary>True when, in the given tables that have the column, it holds Text values.</summary>
        Public Function IsTextColumn(ByVal name As String, ByVal tables As ICollection(Of String)) As Boolean
            Dim seen As Boolean = False
            For Each table As String In tables
                Dim type As String = ColumnTypeOf(table, name)
                If type Is Nothing Then Continue For
                If Not (type.Contains("TEXT") OrElse type.Contains("CHAR") OrElse type.Contains("MEMO")) Then Return False
                seen = True
            Next
            Return seen
        End Function

        ''' <summary>True when the column of the table holds Date/Time values.</summary>
        Public Function IsDateColumnOf(ByVal table As String, ByVal column As String) As Boolean
            Dim dates As HashSet(Of String) = Nothing
            Return table IsNot Nothing AndAlso _dateColumns.TryGetValue(table, dates) AndAlso dates.Contains(JetSql.FoldName(column))
        End Function

    End Class

End Namespace
