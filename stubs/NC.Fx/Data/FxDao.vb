' Stand-in for NC.Fx.Data.FxDao of the in-house framework NC.Fx: the base of the program's Dao classes.
' It runs the Dao's Jet SQL on the SQLite data file (JetSql rewrites it, JetCommand runs it).

Namespace NC.Fx.Data

    Public Class FxDao
        Implements IDisposable

        ''' <summary>Row-version checking before an update or delete; the program asks for none.</summary>
        Public Enum OptimisticLockType
            None
        End Enum

        Private ReadOnly _connectionDefinitionName As String
        Private ReadOnly _transaction As FxTransaction

        Public Sub New()
            Me.New(FxConnectionFactory.DefaultName)
        End Sub

        Public Sub New(ByVal connectionDefinitionName As String)
            _connectionDefinitionName = connectionDefinitionName
        End Sub

        ''' <summary>A Dao made with a transaction runs its statements inside it once it is begun.</summary>
        Public Sub New(ByVal transaction As FxTransaction)
            _transaction = transaction
            If transaction IsNot Nothing Then
                _connectionDefinitionName = transaction.ConnectionDefinitionName
            Else
                _connectionDefinitionName = FxConnectionFactory.DefaultName
            End If
        End Sub

#Region "Fill"
        Protected Function DoFill(ByVal sql As String) As DataTable
            Return Fill(sql, Nothing)
        End Function

        Protected Function DoFill(ByVal sql As String, ByVal parameters As FxParameterList) As DataTable
            Return Fill(sql, Lookup(parameters))
        End Function
#End Region

#Region "Insert"
        Protected Function DoInsert(ByVal sql As String) As Integer
            Return Execute(sql, Nothing)
        End Function

        Protected Function DoInsert(ByVal sql As String, ByVal parameters As FxParameterList) As Integer
            Return Execute(sql, Lookup(parameters))
        End Function

        Protected Function DoInsert(ByVal sql As String, ByVal table As DataTable) As Integer
            Return ExecuteRows(sql, table)
        End Function

        Protected Function DoInsert(ByVal sql As String, ByVal row As DataRow) As Integer
            Return Execute(sql, RowValues(row))
        End Function
#End Region

#Region "Update"
        Protected Function DoUpdate(ByVal sql As String) As Integer
            Return Execute(sql, Nothing)
        End Function

        ''' <summary>
        ''' In this stub the lock type is ignored: each overload that takes one makes the same
        ''' Execute call as the overload without it, so no row-version check is made.
        ''' </summary>
        Protected Function DoUpdate(ByVal sql As String, ByVal lockType As OptimisticLockType) As Integer
            Return Execute(sql, Nothing)
        End Function

        Protected Function DoUpdate(ByVal sql As String, ByVal parameters As FxParameterList) As Integer
            Return Execute(sql, Lookup(parameters))
        End Function

        Protected Function DoUpdate(ByVal sql As String, ByVal parameters As FxParameterList, ByVal lockType As OptimisticLockType) As Integer
            Return Execute(sql, Lookup(parameters))
        End Function

        Protected Function DoUpdate(ByVal sql As String, ByVal table As DataTable) As Integer
            Return ExecuteRows(sql, table)
        End Function

        Protected Function DoUpdate(ByVal sql As String, ByVal table As DataTable, ByVal lockType As OptimisticLockType) As Integer
            Return ExecuteRows(sql, table)
        End Function

        Protected Function DoUpdate(ByVal sql As String, ByVal row As DataRow) As Integer
            Return Execute(sql, RowValues(row))
        End Function
#End Region

#Region "Delete"
        Protected Function DoDelete(ByVal sql As String) As Integer
            Return Execute(sql, Nothing)
        End Function

        Protected Function DoDelete(ByVal sql As String, ByVal lockType As OptimisticLockType) As Integer
            Return Execute(sql, Nothing)
        End Function

        Protected Function DoDelete(ByVal sql As String, ByVal parameters As FxParameterList) As Integer
            Return Execute(sql, Lookup(parameters))
        End Function

        Protected Function DoDelete(ByVal sql As String, ByVal parameters As FxParameterList, ByVal lockType As OptimisticLockType) As Integer
            Return Execute(sql, Lookup(parameters))
        End Function
#End Region

#Region "Execute"
        Protected Function DoExecute(ByVal sql As String) As Integer
            Return Execute(sql, Nothing)
        End Function

        Protected Function DoExecute(ByVal sql As String, ByVal lockType As OptimisticLockType) As Integer
            Return Execute(sql, Nothing)
        End Function

        Protected Function DoExecute(ByVal sql As String, ByVal parameters As FxParameterList) As Integer
            Return Execute(sql, Lookup(parameters))
        End Function
#End Region

        Private Shared Function Lookup(ByVal parameters As FxParameterList) As Func(Of String, FxParameter)
            If parameters Is Nothing Then Return Nothing
            Return AddressOf parameters.FindParameter
        End Function

        Private Shared Function RowValues(ByVal row As DataRow) As Func(Of String, FxParameter)
            Return Function(name As String)
                       Dim col As DataColumn = JetCommand.FindColumn(row.Table, name)
                       If col Is Nothing Then Return Nothing
                       Return New FxParameter(col.ColumnName, JetCommand.DbTypeOf(col.DataType), row(col))
                   End Function
        End Function

        Private Function ExecuteRows(ByVal sql As String, ByVal table As DataTable) As Integer
            Dim count As Integer = 0
            For Each row As DataRow In table.Rows
                If row.RowState <> DataRowState.Deleted Then count += Execute(sql, RowValues(row))
            Next
            Return count
        End Function

        ''' <summary>The Dao's own begun transaction, else one that holds the data file's lock.</summary>
        Private Function Joined() As FxTransaction
            If _transaction IsNot Nothing AndAlso _transaction.Connection IsNot Nothing Then Return _transaction
            Return FxTransaction.HoldingLock(_connectionDefinitionName)
        End Function

        Private Function Fill(ByVal sql As String, ByVal values As Func(Of String, FxParameter)) As DataTable
            Dim tx As FxTransaction = Joined()
            If tx IsNot Nothing Then
                tx.Used()
                Return JetCommand.Fill(tx.Connection, tx.Transaction, sql, values)
            End If
            Using cn As SqliteConnection = FxConnectionFactory.Open(_connectionDefinitionName)
                Return JetCommand.Fill(cn, Nothing, sql, values)
            End Using
        End Function

        Private Function Execute(ByVal sql As String, ByVal values As Func(Of String, FxParameter)) As Integer
            Dim tx As FxTransaction = Joined()
            If tx IsNot Nothing Then
                tx.Used()
                Return JetCommand.Execute(tx.Connection, tx.Transaction, sql, values)
            End If
            Using cn As SqliteConnection = FxConnectionFactory.Open(_connectionDefinitionName)
                Return JetCommand.Execute(cn, Nothing, sql, values)
            End Using
        End Function

#Region "IDisposable"
        Private _disposed As Boolean

        ''' <summary>
        ''' This stub keeps no connection between calls, since each statement opens and closes its
        ''' own or uses a transaction's, so disposing only sets the flag and releases nothing.
        ''' </summary>
        Protected Overridable Sub Dispose(ByVal disposing As Boolean)
            _disposed = True
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Dispose(True)
            GC.SuppressFinalize(Me)
        End Sub
#End Region

    End Class

End Namespace
