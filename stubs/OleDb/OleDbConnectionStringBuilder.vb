' Stand-in for System.Data.OleDb.OleDbConnectionStringBuilder, which throws on every call under
' Mono: the key/value handling of DbConnectionStringBuilder with the Data Source key typed.
Imports System.Data.Common

Namespace System.Data.OleDb
    Public NotInheritable Class OleDbConnectionStringBuilder
        Inherits DbConnectionStringBuilder

        Public Property DataSource As String
            Get
                Dim value As Object = Nothing
                Return If(TryGetValue("Data Source", value), CStr(value), "")
            End Get
            Set(ByVal value As String)
                Me("Data Source") = value
            End Set
        End Property
    End Class
End Namespace
