' Stands in for System.Data.SqlServerCe.SqlCeTransaction (SQL Server Compact): wraps a SQLite transaction.
Imports Mono.Data.Sqlite

Public Class SqlCeTransaction
    Inherits DbTransaction

    Private ReadOnly _connection As SqlCeConnection
    Friend ReadOnly Inner As SqliteTransaction

    Friend Sub New(connection As SqlCeConnection, inner As SqliteTransaction)
        _connection = connection
        Me.Inner = inner
    End Sub

    ''' <summary>
    ''' Only the parameterless Commit exists here; SQL Server Compact also offers
    ''' Commit(CommitMode).
    ''' </summary>
    Public Overrides Sub Commit()
        Inner.Commit()
    End Sub

    Public Overrides Sub Rollback()
        Inner.Rollback()
    End Sub

    Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
        Get
            Return Inner.IsolationLevel
        End Get
    End Property

    Protected Overrides ReadOnly Property DbConnection As DbConnection
        Get
            Return _connection
        End Get
    End Property
End Class
