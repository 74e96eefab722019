' Stand-in for SkClasses.Common.SkDB (the maker's library, served nowhere).
Namespace SkClasses.Common.SkDB
    Public Class SkDB
        ''' <summary>"" for DBNull or Nothing, else the value as text.</summary>
        Public Function DBStr(ByVal value As Object) As String
            If value Is Nothing OrElse value Is DBNull.Value Then Return ""
            Return value.ToString()
        End Function
    End Class
End Namespace
