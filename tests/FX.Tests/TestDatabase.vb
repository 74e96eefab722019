Imports Mono.Data.Sqlite

''' <summary>SQLite files standing for the other products' Access databases, made from a typed DataSet's schema.</summary>
Friend Module TestDatabase

    Private Function SqlType(ByVal type As Type) As String
        Select Case type.Name
            Case "Byte" : Return "TINYINT"
            Case "Int16" : Return "SMALLINT"
            Case "Int32" : Return "INT"
            Case "Decimal" : Return "DECIMAL"
            Case "Double" : Return "DOUBLE"
            Case "Single" : Return "REAL"
            Case "DateTime" : Return "DATETIME"
            Case "Boolean" : Return "BIT"
            Case "Byte[]" : Return "BLOB"
            Case Else : Return "TEXT"
        End Select
    End Function

    ''' <summary>A SQLite file (at path, else a new temporary one) with the named tables of schema and the rows of sql.</summary>
    Friend Function Create(ByVal schema As DataSet, ByVal tables As String(), ByVal sql As String(), Optional ByVal path As String = Nothing) As String
        If path Is Nothing Then path = IO.Path.Combine(IO.Path.GetTempPath(), "fx_" & Guid.NewGuid().ToString("N") & ".mdb")
        Using cn As New SqliteConnection("Data Source=" & path)
            cn.Open()
            For Each name As String In tables
                Dim columns = schema.Tables(name).Columns.Cast(Of DataColumn)().Where(Function(c) c.Expression = "").Select(Function(c) c.ColumnName & " " & SqlType(c.DataType))
                Execute(cn, "CREATE TABLE " & name & " (" & String.Join(",", columns) & ")")
            Next
            For Each statement As String In sql
                Execute(cn, statement)
            Next
        End Using
        Return path
    End Function

    Private Sub Execute(ByVal cn As SqliteConnection, ByVal sql As String)
        Using cmd As New SqliteCommand(sql, cn)
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Module
