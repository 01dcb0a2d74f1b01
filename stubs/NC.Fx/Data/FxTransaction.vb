' Stand-in for NC.Fx.Data.FxTransaction of the in-house framework NC.Fx: one connection and one
' transaction that every Dao made with it joins (and, once it has run a statement, a Dao made with none).

Namespace NC.Fx.Data

    Public Class FxTransaction
        Implements IDisposable

        Private ReadOnly _connectionDefinitionName As String
        Private _connection As SqliteConnection
        Private _transaction As SqliteTransaction
        Private _file As String

        ''' <summary>Begun transactions that have run a statement: they hold SQLite's lock on their data file.</summary>
        Private Shared ReadOnly Holding As New List(Of FxTransaction)

        Public Sub New()
            Me.New(FxConnectionFactory.DefaultName)
        End Sub

        Public Sub New(ByVal connectionDefinitionName As String)
            _connectionDefinitionName = connectionDefinitionName
        End Sub

        Friend ReadOnly Property ConnectionDefinitionName As String
            Get
                Return _connectionDefinitionName
            End Get
        End Property

        ''' <summary>The open connection while a transaction runs; Nothing otherwise.</summary>
        Friend ReadOnly Property Connection As SqliteConnection
            Get
                Return _connection
            End Get
        End Property

        Friend ReadOnly Property Transaction As SqliteTransaction
            Get
                Return _transaction
            End Get
        End Property

        Public Sub BeginTransaction()
            If _transaction IsNot Nothing Then Return
            _file = FxConnectionFactory.DataFile(_connectionDefinitionName)
            _connection = FxConnectionFactory.OpenFile(_file)
            ' Jet takes no lock at the start: a deferred BEGIN (the default one is BEGIN IMMEDIATE)
            _transaction = _connection.BeginTransaction(System.Data.IsolationLevel.ReadCommitted)
        End Sub

        ''' <summary>A Dao runs a statement in this transaction.</summary>
        Friend Sub Used()
            SyncLock Holding
                If Not Holding.Contains(Me) Then Holding.Add(Me)
            End SyncLock
        End Sub

        ''' <summary>
        ''' The latest transaction that holds the data file's lock: a Dao outside any transaction joins it,
        ''' where Jet would have let it write beside it; Nothing when none.
        ''' </summary>
        Friend Shared Function HoldingLock(ByVal connectionDefinitionName As String) As FxTransaction
            SyncLock Holding
                If Holding.Count = 0 Then Return Nothing
                Dim file As String = FxConnectionFactory.DataFile(connectionDefinitionName)
                Return Holding.FindLast(Function(t) t._file = file)
            End SyncLock
        End Function

        Public Sub Commit()
            If _transaction IsNot Nothing Then _transaction.Commit()
            Close()
        End Sub

        ''' <summary>Undoes the work since BeginTransaction; does nothing when none was begun.</summary>
        Public Sub Rollback()
            If _transaction IsNot Nothing Then
                Try
                    _transaction.Rollback()
                Catch ex As SqliteException
                End Try
            End If
            Close()
        End Sub

        Private Sub Close()
            SyncLock Holding
                Holding.Remove(Me)
            End SyncLock
            If _transaction IsNot Nothing Then _transaction.Dispose()
            _transaction = Nothing
            If _connection IsNot Nothing Then _connection.Dispose()
            _connection = Nothing
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            Rollback()
        End Sub

    End Class

End Namespace
