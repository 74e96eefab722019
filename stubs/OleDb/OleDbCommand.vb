' Stand-in for System.Data.OleDb.OleDbCommand, which throws on every call under Mono: the given
' SQL (backquoted names, ? parameters) runs unchanged on the connection's SQLite file.
Imports System.Data.Common

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection

        Public Sub New()
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both
        Public Overrides Property DesignTimeVisible As Boolean = True

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        ''' <summary>The same statement on SQLite, its ? parameters bound in order.</summary>
        Private Function SqliteCommand() As Mono.Data.Sqlite.SqliteCommand
            Dim command As New Mono.Data.Sqlite.SqliteCommand(CommandText, _connection.Sqlite)
            If _transaction IsNot Nothing Then command.Transaction = _transaction.Sqlite
            ' Only each parameter's Value is passed, by position; its OleDbType, Size and
            ' Direction are ignored, so, unlike the real class, output and return values are never
            ' written back.
            For Each parameter As OleDbParameter In _parameters
                command.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter() With {.Value = If(parameter.Value, DBNull.Value)})
            Next
            Return command
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return SqliteCommand().ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Return SqliteCommand().ExecuteNonQuery()
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Return SqliteCommand().ExecuteScalar()
        End Function

        ''' <summary>
        ''' Empty here; the real Prepare compiles the command on the data source and throws when the
        ''' connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class
End Namespace
