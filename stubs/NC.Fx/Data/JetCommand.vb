' Stand-in for the Jet engine's command execution (behind NC.Fx.Data.FxDao of the in-house framework
' NC.Fx): runs a rewritten statement on SQLite with the caller's values and returns what Jet returns.

Namespace NC.Fx.Data

    Public NotInheritable Class JetCommand

        Private Sub New()
        End Sub

        ''' <summary>Runs a Jet SELECT and returns its rows, the columns named as the caller wrote them.</summary>
        Public Shared Function Fill(ByVal cn As SqliteConnection, ByVal tx As SqliteTransaction, ByVal sql As String, ByVal values As Func(Of String, FxParameter)) As DataTable
            Dim jet As JetSql.Result = JetSql.Rewrite(sql, JetSchema.Of(cn))
            Dim table As New DataTable()
            ' A statement the rewrite marks as a no-op is not run on the file; the caller gets an
            ' empty table with no columns.
            If jet.NoOp Then Return table
            Using cmd As SqliteCommand = Prepare(cn, tx, jet, values)
                Using rd As SqliteDataReader = cmd.ExecuteReader()
                    Load(rd, table, jet, JetSchema.Of(cn), values)
                End Using
            End Using
            Return table
        End Function

        ''' <summary>Runs a Jet INSERT/UPDATE/DELETE/DDL statement; returns the rows it changed.</summary>
        Public Shared Function Execute(ByVal cn As SqliteConnection, ByVal tx As SqliteTransaction, ByVal sql As String, ByVal values As Func(Of String, FxParameter)) As Integer
            Dim jet As JetSql.Result = JetSql.Rewrite(sql, JetSchema.Of(cn))
            ' A no-op statement is not run on the file at all here and reports 0 changed rows.
            If jet.NoOp Then Return 0
            Using cmd As SqliteCommand = Prepare(cn, tx, jet, values)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Private Shared Function Prepare(ByVal cn As SqliteConnection, ByVal tx As SqliteTransaction, ByVal jet As JetSql.Result, ByVal values As Func(Of String, FxParameter)) As SqliteCommand
            Dim cmd As SqliteCommand = cn.CreateCommand()
            cmd.CommandText = jet.Text
            If tx IsNot Nothing Then cmd.Transaction = tx
            For i As Integer = 0 To jet.Parameters.Count - 1
                Dim p As FxParameter = Nothing
                If values IsNot Nothing Then p = values(jet.Parameters(i))
                cmd.Parameters.Add(New SqliteParameter("@jp" & i.ToString(CultureInfo.InvariantCulture), StoredValue(p, jet.DateParameters(i), jet.TextParameters(i))))
            Next
            Return cmd
        End Function

        ''' <summary>A caller's value as Jet would store it: dates in one text form, True as -1, a real in a Text column as its general number text.</summary>
        Friend Shared Function StoredValue(ByVal p As FxParameter, ByVal isDate As Boolean, ByVal isText As Boolean) As Object
            If p Is Nothing OrElse p.Value Is Nothing OrElse p.Value Is DBNull.Value Then Return DBNull.Value
            Dim v As Object = p.Value
            Select Case p.DbType
                Case DbType.Date, DbType.DateTime, DbType.DateTime2, DbType.Time, DbType.DateTimeOffset
                    isDate = True
                Case DbType.Int16, DbType.Int32, DbType.Int64, DbType.UInt16, DbType.UInt32, DbType.UInt64, DbType.Byte, DbType.SByte
                    If TypeOf v Is String Then
                        Dim s As String = DirectCast(v, String).Trim()
                        If s.Length = 0 Then Return DBNull.Value
                        Dim d As Decimal
                        If Decimal.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return Convert.ToInt64(Math.Round(d, MidpointRounding.ToEven))
                    ElseIf TypeOf v Is Boolean Then
                        Return If(DirectCast(v, Boolean), -1L, 0L)
                    End If
                Case DbType.Double, DbType.Single, DbType.Decimal, DbType.Currency
                    If TypeOf v Is String Then
                        Dim s As String = DirectCast(v, String).Trim()
                        If s.Length = 0 Then Return DBNull.Value
                        Dim d As Double
                        If Double.TryParse(s, NumberStyles.Any, CultureInfo.InvariantCulture, d) Then Return d
                    End If
            End Select
            If isDate Then Return JetSql.ToStoredDate(v)
            If isText AndAlso (TypeOf v Is Double OrElse TypeOf v Is Decimal) Then Return Convert.ToDouble(v).ToString("G15", CultureInfo.InvariantCulture)
            If isText AndAlso TypeOf v Is Single Then Return DirectCast(v, Single).ToString("G7", CultureInfo.InvariantCulture)
            If TypeOf v Is Boolean Then Return If(DirectCast(v, Boolean), -1L, 0L)
            If TypeOf v Is DateTime Then Return JetSql.FormatStoredDate(DirectCast(v, DateTime))
            If TypeOf v Is UInt16 OrElse TypeOf v Is UInt32 Then Return Convert.ToInt64(v)
            If TypeOf v Is Decimal Then Return Convert.ToDouble(v)
            Return v
        End Function

        ''' <summary>The column of a row's table a placeholder names (case and width ignored).</summary>
        Public Shared Function FindColumn(ByVal table As DataTable, ByVal name As String) As DataColumn
            If table.Columns.Contains(name) Then Return table.Columns(name)
            Dim fold As String = JetSql.FoldName(name)
            For Each col As DataColumn In table.Columns
                If JetSql.FoldName(col.ColumnName) = fold Then Return col
            Next
            Return Nothing
        End Function

        Public Shared Function DbTypeOf(ByVal type As Type) As DbType
            If type Is GetType(DateTime) Then Return DbType.DateTime
            If type Is GetType(Short) OrElse type Is GetType(Integer) OrElse type Is GetType(Long) OrElse type Is GetType(Byte) Then Return DbType.Int64
            If type Is GetType(Double) OrElse type Is GetType(Single) OrElse type Is GetType(Decimal) Then Return DbType.Double
            If type Is GetType(Boolean) Then Return DbType.Boolean
            Return DbType.String
        End Function

        ''' <summary>Reads the rows into the table; columns typed as Jet types them, the hidden ones of the rewrite dropped.</summary>
        Public Shared Sub Load(ByVal rd As SqliteDataReader, ByVal table As DataTable, ByVal jet As JetSql.Result, Optional ByVal schema As JetSchema = Nothing, Optional ByVal values As Func(Of String, FxParameter) = Nothing)
            Dim count As Integer = rd.FieldCount
            Dim declared(count - 1) As Type
            Dim named(count - 1) As String
            For i As Integer = 0 To count - 1
                Try
                    declared(i) = JetTypes.DeclaredType(rd.GetDataTypeName(i))
                Catch ex As Exception
                    declared(i) = Nothing
                End Try
                ' A computed column Jet's type of which the statement doesn't tell: with no rows it takes the
                ' type of the file's column of that name.
                If declared(i) Is Nothing AndAlso schema IsNot Nothing Then named(i) = schema.DeclaredType(rd.GetName(i))
            Next
            Dim hints() As Type = ColumnHints(rd, jet, values)
            Dim rows As New List(Of Object())
            While rd.Read()
                Dim vals(count - 1) As Object
                For i As Integer = 0 To count - 1
                    vals(i) = ReadValue(rd, i)
                Next
                rows.Add(vals)
            End While
            Dim keep As New List(Of Integer)
            For i As Integer = 0 To count - 1
                Dim name As String = rd.GetName(i)
                If name.StartsWith("__jet_", StringComparison.Ordinal) Then Continue For
                Dim caller As String = Nothing
                If jet IsNot Nothing AndAlso jet.CallerNames.TryGetValue(name, caller) Then name = caller
                Dim unique As String = name
                Dim n As Integer = 1
                While table.Columns.Contains(unique)
                    unique = name & n.ToString(CultureInfo.InvariantCulture)
                    n += 1
                End While
                table.Columns.Add(unique, ColumnType(rows, i, hints(i), declared(i), named(i)))
                keep.Add(i)
            Next
            table.BeginLoadData()
            For Each vals As Object() In rows
                Dim row(keep.Count - 1) As Object
                For k As Integer = 0 To keep.Count - 1
                    row(k) = ConvertTo(vals(keep(k)), table.Columns(k).DataType)
                Next
                table.Rows.Add(row)
            Next
            table.EndLoadData()
            table.AcceptChanges()
        End Sub

        ''' <summary>
        ''' Per reader column, the type the statement's select list gives it (JetTypes): by position when the
        ''' list has no *, else by name; a parameter's column takes the type of the caller's value.
        ''' </summary>
        Private Shared Function ColumnHints(ByVal rd As SqliteDataReader, ByVal jet As JetSql.Result, ByVal values As Func(Of String, FxParameter)) As Type()
            Dim result(rd.FieldCount - 1) As Type
            If jet Is Nothing OrElse jet.Columns Is Nothing Then Return result
            Dim visible As New List(Of Integer)
            For i As Integer = 0 To rd.FieldCount - 1
                If Not rd.GetName(i).StartsWith("__jet_", StringComparison.Ordinal) Then visible.Add(i)
            Next
            Dim byPosition As Boolean = visible.Count = jet.Columns.Count AndAlso Not jet.Columns.Exists(Function(h) h.FromStar)
            For k As Integer = 0 To visible.Count - 1
                Dim hint As JetTypes.Hint = Nothing
                If byPosition Then
                    hint = jet.Columns(k)
                Else
                    Dim fold As String = JetSql.FoldName(rd.GetName(visible(k)))
                    Dim found As List(Of JetTypes.Hint) = jet.Columns.FindAll(Function(h) h.Name = fold)
                    If found.Count > 0 AndAlso found.TrueForAll(Function(h) h.Type Is found(0).Type AndAlso h.Param = found(0).Param) Then hint = found(0)
                End If
                If hint Is Nothing Then Continue For
                If hint.Param IsNot Nothing Then
                    Dim p As FxParameter = If(values Is Nothing, Nothing, values(hint.Param))
                    If p IsNot Nothing Then result(visible(k)) = ParameterType(p.DbType)
                Else
                    result(visible(k)) = hint.Type
                End If
            Next
            Return result
        End Function

        ''' <summary>The type Jet gives a parameter's column: that of the parameter's declared type.</summary>
        Private Shared Function ParameterType(ByVal type As DbType) As Type
            Select Case type
                Case DbType.Int16, DbType.Byte, DbType.SByte : Return GetType(Short)
                Case DbType.Int32, DbType.Int64, DbType.UInt16, DbType.UInt32, DbType.UInt64 : Return GetType(Integer)
                Case DbType.Double, DbType.Single, DbType.Decimal, DbType.Currency : Return GetType(Double)
                Case DbType.Date, DbType.DateTime, DbType.DateTime2 : Return GetType(DateTime)
                Case DbType.String, DbType.AnsiString, DbType.StringFixedLength, DbType.AnsiStringFixedLength : Return GetType(String)
            End Select
            Return Nothing
        End Function

        Private Shared Function ReadValue(ByVal rd As SqliteDataReader, ByVal i As Integer) As Object
            If rd.IsDBNull(i) Then Return DBNull.Value
            Try
                ' a REAL column comes back as Single; Jet's Double is read whole
                Dim v As Object = rd.GetValue(i)
                If TypeOf v Is Single Then Return rd.GetDouble(i)
                Return v
            Catch ex As FormatException
                Return rd.GetString(i)
            Catch ex As InvalidCastException
                Return rd.GetString(i)
            End Try
        End Function

        ''' <summary>
        ''' Jet's type for a result column: the select list's, else the declared one, else the type every value
        ''' has; a type some value doesn't fit (text in a number column, a number past Int16) gives way to the next.
        ''' </summary>
        Private Shared Function ColumnType(ByVal rows As List(Of Object()), ByVal i As Integer, ByVal hint As Type, ByVal declared As Type, ByVal named As String) As Type
            If hint IsNot Nothing AndAlso AllFit(rows, i, hint) Then Return hint
            If declared IsNot Nothing AndAlso AllFit(rows, i, declared) Then Return declared
            Dim seen As Type = Nothing
            Dim mixed As Boolean = False
            Dim allInt32 As Boolean = True
            For Each vals As Object() In rows
                Dim v As Object = vals(i)
                If v Is DBNull.Value Then Continue For
                Dim t As Type = v.GetType()
                If t Is GetType(Long) Then
                    Dim l As Long = DirectCast(v, Long)
                    If l < Integer.MinValue OrElse l > Integer.MaxValue Then allInt32 = False
                ElseIf t Is GetType(Integer) OrElse t Is GetType(Short) OrElse t Is GetType(Byte) Then
                    t = GetType(Long)
                End If
                If seen Is Nothing Then
                    seen = t
                ElseIf seen IsNot t Then
                    If (seen Is GetType(Long) AndAlso t Is GetType(Double)) OrElse (seen Is GetType(Double) AndAlso t Is GetType(Long)) Then
                        seen = GetType(Double)
                    Else
                        mixed = True
                    End If
                End If
            Next
            If seen Is GetType(String) AndAlso declared IsNot GetType(String) AndAlso AllStoredDates(rows, i) Then Return GetType(DateTime)
            If mixed Then Return GetType(String)
            If seen Is Nothing Then Return If(JetTypes.DeclaredType(named), GetType(String))
            If seen Is GetType(Long) Then Return If(allInt32, GetType(Integer), GetType(Long))
            If seen Is GetType(Byte()) Then Return GetType(Byte())
            Return seen
        End Function

        Private Shared ReadOnly StoredDate As New Text.RegularExpressions.Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")

        ''' <summary>Every value of a computed column is a date in the stored form (MIN/MAX of a Date/Time column, CDate).</summary>
        Private Shared Function AllStoredDates(ByVal rows As List(Of Object()), ByVal i As Integer) As Boolean
            For Each vals As Object() In rows
                Dim s As String = TryCast(vals(i), String)
                If vals(i) IsNot DBNull.Value AndAlso (s Is Nothing OrElse Not StoredDate.IsMatch(s)) Then Return False
            Next
            Return True
        End Function

        ''' <summary>Every value of the column converts to the type.</summary>
        Private Shared Function AllFit(ByVal rows As List(Of Object()), ByVal i As Integer, ByVal type As Type) As Boolean
            For Each vals As Object() In rows
                Try
                    ConvertTo(vals(i), type)
                Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                    Return False
                End Try
            Next
            Return True
        End Function

        Private Shared Function ConvertTo(ByVal v As Object, ByVal type As Type) As Object
            If v Is DBNull.Value Then Return v
            If type Is GetType(String) AndAlso Not TypeOf v Is String Then
                If TypeOf v Is DateTime Then Return JetSql.FormatStoredDate(DirectCast(v, DateTime))
                Return Convert.ToString(v, CultureInfo.InvariantCulture)
            End If
            If type Is GetType(DateTime) AndAlso TypeOf v Is String Then
                Dim d As DateTime
                If JetSql.TryParseDate(DirectCast(v, String), d) Then Return d
                Throw New FormatException(DirectCast(v, String))
            End If
            If TypeOf v Is Byte() AndAlso type IsNot GetType(Byte()) Then Throw New InvalidCastException()
            If type Is GetType(Short) Then Return Convert.ToInt16(v, CultureInfo.InvariantCulture)
            If type Is GetType(Integer) Then Return Convert.ToInt32(v, CultureInfo.InvariantCulture)
            If type Is GetType(Byte) Then Return Convert.ToByte(v, CultureInfo.InvariantCulture)
            If type Is GetType(Single) Then Return Convert.ToSingle(v, CultureInfo.InvariantCulture)
            If type Is GetType(Double) Then Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
            Return v
        End Function

    End Class

End Namespace
