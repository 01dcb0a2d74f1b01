' Replacement for the Jet OLE DB provider (System.Data.OleDb with Microsoft.Jet.OLEDB.4.0), which Mono
' does not implement: only the members the program calls. A data file of this program (SQLite) is read
' and written through the same Jet SQL rewrite as NC.Fx.Data.FxDao; an Excel book (Extended
' Properties=Excel ...) is read with ClosedXML, one sheet per "SELECT * FROM [sheet$]".
' The namespace makes the program's "OleDb.OleDbConnection" (under Imports System.Data) bind here.

Namespace SoftBallScore.OleDb

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
        Private Sub New()
        End Sub
    End Class

    Public Class OleDbConnection
        Implements IDisposable

        Private _sqlite As SqliteConnection
        Private _book As XLWorkbook

        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Private Function Setting(ByVal key As String) As String
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = ConnectionString
            If builder.ContainsKey(key) Then Return CStr(builder(key))
            Return ""
        End Function

        ''' <summary>True when the connection string names an Excel book.</summary>
        Friend ReadOnly Property IsExcel As Boolean
            Get
                Return Setting("Extended Properties").IndexOf("Excel", StringComparison.OrdinalIgnoreCase) >= 0
            End Get
        End Property

        ''' <summary>IMEX=1: every cell is read as text.</summary>
        Friend ReadOnly Property AsText As Boolean
            Get
                Return Setting("Extended Properties").Replace(" ", "").IndexOf("IMEX=1", StringComparison.OrdinalIgnoreCase) >= 0
            End Get
        End Property

        Public ReadOnly Property State As ConnectionState
            Get
                Return If(_sqlite IsNot Nothing OrElse _book IsNot Nothing, ConnectionState.Open, ConnectionState.Closed)
            End Get
        End Property

        Friend ReadOnly Property Sqlite As SqliteConnection
            Get
                Return _sqlite
            End Get
        End Property

        Friend ReadOnly Property Book As XLWorkbook
            Get
                Return _book
            End Get
        End Property

        Public Sub Open()
            ' Calling Open on a connection that is already open just returns here, whereas the
            ' System.Data.OleDb connection throws InvalidOperationException.
            If State = ConnectionState.Open Then Return
            Dim file As String = FxConnectionFactory.ResolvePath(Setting("Data Source"))
            If IsExcel Then
                _book = New XLWorkbook(file)
            Else
                _sqlite = FxConnectionFactory.OpenFile(file)
            End If
        End Sub

        Public Sub Close()
            If _sqlite IsNot Nothing Then _sqlite.Dispose()
            _sqlite = Nothing
            If _book IsNot Nothing Then _book.Dispose()
            _book = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub

        Public Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Public Function BeginTransaction() As OleDbTransaction
            ' BeginTransaction opens a closed connection here, whereas the System.Data.OleDb
            ' connection throws InvalidOperationException when it is not open.
            Open()
            If _sqlite Is Nothing Then Throw New InvalidOperationException("an Excel book has no transactions")
            Return New OleDbTransaction(Me, _sqlite.BeginTransaction())
        End Function

        ''' <summary>The tables (or, for a book, the sheets as "name$") in TABLE_NAME.</summary>
        Public Function GetOleDbSchemaTable(ByVal schema As Guid, ByVal restrictions As Object()) As DataTable
            ' The schema Guid and the restrictions are ignored, and only TABLE_NAME and TABLE_TYPE
            ' are filled. The System.Data.OleDb schema table has more columns and filters its rows
            ' by the restrictions.
            Dim table As New DataTable("Tables")
            table.Columns.Add("TABLE_NAME", GetType(String))
            table.Columns.Add("TABLE_TYPE", GetType(String))
            If _book IsNot Nothing Then
                For Each ws As IXLWorksheet In _book.Worksheets
                    table.Rows.Add(ws.Name & "$", "TABLE")
                Next
            ElseIf _sqlite IsNot Nothing Then
                Using cmd As SqliteCommand = _sqlite.CreateCommand()
                    cmd.CommandText = "SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite_%' ORDER BY name"
                    Using rd As SqliteDataReader = cmd.ExecuteReader()
                        While rd.Read()
                            table.Rows.Add(rd.GetString(0), "TABLE")
                        End While
                    End Using
                End Using
            End If
            Return table
        End Function

        ''' <summary>A sheet's used range as Jet reads it with HDR=NO: columns F1, F2, ..., every row data.</summary>
        Friend Function ReadSheet(ByVal sql As String) As DataTable
            Dim open As Integer = sql.IndexOf("["c)
            Dim close As Integer = sql.LastIndexOf("]"c)
            Dim name As String = sql.Substring(open + 1, close - open - 1)
            If name.EndsWith("$") Then name = name.Substring(0, name.Length - 1)
            Dim ws As IXLWorksheet = _book.Worksheet(name)
            Dim table As New DataTable(name)
            Dim used As IXLRange = ws.RangeUsed()
            If used Is Nothing Then Return table
            ' The HDR setting in the connection string is ignored. Jet takes the first row as
            ' column names unless HDR=NO is given, but here the first row is always read as data.
            For c As Integer = 1 To used.ColumnCount()
                table.Columns.Add("F" & c.ToString(), GetType(Object))
            Next
            For r As Integer = 1 To used.RowCount()
                Dim values(used.ColumnCount() - 1) As Object
                For c As Integer = 1 To used.ColumnCount()
                    values(c - 1) = CellValue(used.Cell(r, c))
                Next
                table.Rows.Add(values)
            Next
            Return table
        End Function

        Private Function CellValue(ByVal cell As IXLCell) As Object
            Dim v As XLCellValue = cell.Value
            Select Case v.Type
                Case XLDataType.Blank
                    Return DBNull.Value
                Case XLDataType.Error
                    Return DBNull.Value
            End Select
            If AsText Then
                Select Case v.Type
                    Case XLDataType.Number
                        Return v.GetNumber().ToString(Globalization.CultureInfo.InvariantCulture)
                    Case XLDataType.Text
                        Return v.GetText()
                    Case Else
                        Return cell.GetFormattedString()
                End Select
            End If
            Select Case v.Type
                Case XLDataType.Number
                    Return v.GetNumber()
                Case XLDataType.Boolean
                    Return v.GetBoolean()
                Case XLDataType.DateTime
                    Return v.GetDateTime()
                Case XLDataType.TimeSpan
                    Return JetSql.ZeroDate.Add(v.GetTimeSpan())
                Case Else
                    Return v.GetText()
            End Select
        End Function

    End Class

    Public Class OleDbTransaction
        Implements IDisposable

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Sub Commit()
            Inner.Commit()
        End Sub

        Public Sub Rollback()
            Inner.Rollback()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Inner.Dispose()
        End Sub
    End Class

    Public Class OleDbCommand
        Implements IDisposable

        Public Property CommandText As String
        Public Property Connection As OleDbConnection
        Public Property Transaction As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            Me.Connection = connection
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection, ByVal transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            Me.Transaction = transaction
        End Sub

        ''' <summary>Runs the SELECT (opening a closed connection for the call) and returns its rows.</summary>
        Friend Function FillTable() As DataTable
            ' A closed connection is opened for the call and closed after it, whereas the
            ' System.Data.OleDb command throws InvalidOperationException when its connection is
            ' not open. Its reader also streams rows instead of reading them all first.
            Dim wasClosed As Boolean = Connection.State = ConnectionState.Closed
            Connection.Open()
            Try
                If Connection.IsExcel Then Return Connection.ReadSheet(CommandText)
                Return JetCommand.Fill(Connection.Sqlite, If(Transaction Is Nothing, Nothing, Transaction.Inner), CommandText, Nothing)
            Finally
                If wasClosed Then Connection.Close()
            End Try
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(FillTable())
        End Function

        Public Function ExecuteScalar() As Object
            Dim table As DataTable = FillTable()
            If table.Rows.Count = 0 OrElse table.Columns.Count = 0 Then Return Nothing
            Return table.Rows(0)(0)
        End Function

        Public Function ExecuteNonQuery() As Integer
            ' As in FillTable, a closed connection is opened for this call, where the
            ' System.Data.OleDb command throws instead.
            Dim wasClosed As Boolean = Connection.State = ConnectionState.Closed
            Connection.Open()
            Try
                Return JetCommand.Execute(Connection.Sqlite, If(Transaction Is Nothing, Nothing, Transaction.Inner), CommandText, Nothing)
            Finally
                If wasClosed Then Connection.Close()
            End Try
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Implements IDisposable

        Public Property SelectCommand As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        ''' <summary>Adds the rows of SelectCommand to the table (its columns made where missing).</summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim result As DataTable = SelectCommand.FillTable()
            dataTable.Merge(result, False, MissingSchemaAction.Add)
            Return result.Rows.Count
        End Function

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            If Not dataSet.Tables.Contains(srcTable) Then dataSet.Tables.Add(srcTable)
            Return Fill(dataSet.Tables(srcTable))
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    ''' <summary>A forward-only reader over the rows a command read.</summary>
    Public Class OleDbDataReader
        Implements IDisposable

        Private ReadOnly _table As DataTable
        Private _index As Integer = -1

        Friend Sub New(ByVal table As DataTable)
            _table = table
        End Sub

        Public ReadOnly Property FieldCount As Integer
            Get
                Return _table.Columns.Count
            End Get
        End Property

        Public ReadOnly Property HasRows As Boolean
            Get
                Return _table.Rows.Count > 0
            End Get
        End Property

        Public Function Read() As Boolean
            _index += 1
            Return _index < _table.Rows.Count
        End Function

        Default Public ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return _table.Rows(_index)(ordinal)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return _table.Rows(_index)(name)
            End Get
        End Property

        Public Function GetValue(ByVal ordinal As Integer) As Object
            Return Item(ordinal)
        End Function

        Public Function GetName(ByVal ordinal As Integer) As String
            Return _table.Columns(ordinal).ColumnName
        End Function

        Public Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return Item(ordinal) Is DBNull.Value
        End Function

        Public Sub Close()
            _index = _table.Rows.Count
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Close()
        End Sub
    End Class

End Namespace
