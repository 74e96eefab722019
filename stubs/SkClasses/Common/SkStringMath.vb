' Stand-in for SkClasses.Common.SkStringMath (the maker's library, served nowhere):
' "key=value;key=value;" parameter strings and XML-safe text.
Imports System.Collections.Generic

Namespace SkClasses.Common.SkStringMath
    Public Class SkStringData
        ''' <summary>The value of key in "k=v;k=v;" ("" when absent); keys match ignoring case and surrounding spaces.</summary>
        Public Function PrmGet(ByVal text As String, ByVal key As String, Optional ByVal separator As String = ";") As String
            If text Is Nothing OrElse key Is Nothing Then Return ""
            For Each pair As String In text.Split(New String() {separator}, StringSplitOptions.None)
                Dim pos As Integer = pair.IndexOf("="c)
                If pos >= 0 AndAlso String.Equals(pair.Substring(0, pos).Trim(), key.Trim(), StringComparison.OrdinalIgnoreCase) Then
                    Return pair.Substring(pos + 1)
                End If
            Next
            Return ""
        End Function

        ''' <summary>text with the dictionary's pairs overwritten or added.</summary>
        Public Function PrmSet(ByVal text As String, ByVal values As IDictionary(Of String, String)) As String
            Dim pairs As New List(Of String)
            Dim done As New List(Of String)
            If text <> "" Then
                For Each pair As String In text.Split(";"c)
                    If pair = "" Then Continue For
                    Dim pos As Integer = pair.IndexOf("="c)
                    Dim key As String = If(pos >= 0, pair.Substring(0, pos).Trim(), pair.Trim())
                    Dim found As String = FindKey(values, key)
                    If found IsNot Nothing Then
                        pairs.Add(key & "=" & values(found))
                        done.Add(found)
                    Else
                        pairs.Add(pair)
                    End If
                Next
            End If
            For Each entry As KeyValuePair(Of String, String) In values
                If Not done.Contains(entry.Key) Then pairs.Add(entry.Key & "=" & entry.Value)
            Next
            Return String.Join(";", pairs)
        End Function

        Private Shared Function FindKey(ByVal values As IDictionary(Of String, String), ByVal key As String) As String
            For Each candidate As String In values.Keys
                If String.Equals(candidate.Trim(), key, StringComparison.OrdinalIgnoreCase) Then Return candidate
            Next
            Return Nothing
        End Function
    End Class

    Public Class SkStringMath
        ''' <summary>Removes the characters XML 1.0 forbids; Nothing becomes "". The argument is replaced too.</summary>
        Public Function XmlKinshiMojiChikan(ByRef value As String) As String
            If value Is Nothing Then value = ""
            Dim sb As New System.Text.StringBuilder(value.Length)
            For Each c As Char In value
                If System.Xml.XmlConvert.IsXmlChar(c) OrElse Char.IsSurrogate(c) Then sb.Append(c)
            Next
            value = sb.ToString()
            Return value
        End Function
    End Class
End Namespace
