' Stand-in for NC.Fx.Data.FxTransaction of the in-house framework NC.Fx: one connection and one
' transaction that every Dao made with it joins.
Imports Mono.Data.Sqlite

Namespace NC.Fx.Data

    Public Class FxTransaction
        Implements IDisposable

        Private ReadOnly _connectionDefinitionName As String
        Private _connection As SqliteConnection
        Private _transaction As SqliteTransaction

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
            _connection = FxConnectionFactory.Open(_connectionDefinitionName)
            _transaction = _connection.BeginTransaction()
        End Sub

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
