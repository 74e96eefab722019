' Stand-in for System.Data.OleDb.OleDbConnection, which throws on every call under Mono: the
' connection string's Data Source names a SQLite file that stands for the Access database, opened
' through Mono.Data.Sqlite. Provider, password and workgroup parts are ignored.
Imports System.Data.Common

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend ReadOnly Sqlite As New Mono.Data.Sqlite.SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = If(value, "")
                Sqlite.ConnectionString = "Data Source=" & DataSource & ";"
            End Set
        End Property

        ''' <summary>The file the Data Source names, with |DataDirectory| expanded and backslashes as slashes.</summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim builder As New OleDbConnectionStringBuilder() With {.ConnectionString = _connectionString}
                Dim path As String = builder.DataSource
                Dim dataDirectory As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                If dataDirectory Is Nothing Then dataDirectory = AppDomain.CurrentDomain.BaseDirectory
                path = path.Replace("|DataDirectory|", dataDirectory.TrimEnd("\"c, "/"c) & "/")
                Return path.Replace("\"c, "/"c)
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return DataSource
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Sqlite.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        Public Overrides Sub Open()
            ' A missing file gives FileNotFoundException here, where the real class throws
            ' OleDbException.
            If Not IO.File.Exists(DataSource) Then Throw New IO.FileNotFoundException("The database file does not exist.", DataSource)
            Sqlite.Open()
        End Sub

        Public Overrides Sub Close()
            Sqlite.Close()
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' The isolation level asked for is ignored here; SQLite's own transaction is begun
        ''' instead.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return New OleDbTransaction(Me, Sqlite.BeginTransaction())
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand() With {.Connection = Me}
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Sqlite.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class
End Namespace
