' Stand-in for System.Data.OleDb.OleDbTransaction: a SQLite transaction on the connection's
' database (Mono.Data.Sqlite).
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection

        Friend Sub New(connection As OleDbConnection, transaction As SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Friend ReadOnly Property Sqlite As SqliteTransaction

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Sqlite.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Sqlite.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Sqlite.Rollback()
        End Sub
    End Class

End Namespace
