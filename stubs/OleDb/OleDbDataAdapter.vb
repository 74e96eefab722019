' Stand-in for System.Data.OleDb.OleDbDataAdapter and OleDbTransaction, which throw on every call
' under Mono: DbDataAdapter does the filling and updating through the stand-in commands.
Imports System.Data.Common

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Private _selectCommand, _insertCommand, _updateCommand, _deleteCommand As OleDbCommand

        Public Sub New()
        End Sub

        ' DbDataAdapter reads the commands through IDbDataAdapter, so each setter hands them on.
        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return _selectCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _selectCommand = value
                CType(Me, IDbDataAdapter).SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return _insertCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _insertCommand = value
                CType(Me, IDbDataAdapter).InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return _updateCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _updateCommand = value
                CType(Me, IDbDataAdapter).UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return _deleteCommand
            End Get
            Set(ByVal value As OleDbCommand)
                _deleteCommand = value
                CType(Me, IDbDataAdapter).DeleteCommand = value
            End Set
        End Property
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Sqlite As Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(ByVal connection As OleDbConnection, ByVal transaction As Mono.Data.Sqlite.SqliteTransaction)
            _connection = connection
            Sqlite = transaction
        End Sub

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        ''' <summary>
        ''' Reports SQLite's level, not the one passed to BeginTransaction, which the real class
        ''' returns.
        ''' </summary>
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
