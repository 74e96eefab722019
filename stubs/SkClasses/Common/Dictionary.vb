' Stand-in for SkClasses.Common.Dictionary (the maker's library, served nowhere):
' typed reads and writes of the parameter dictionaries FX passes around.
Imports System.Collections.Generic

Namespace SkClasses.Common
    Public Class Dictionary

        ''' <summary>The value under key converted to valueType; defaultValue when the key is absent.</summary>
        Public Function ValueGet(ByVal dic As Dictionary(Of String, Object), ByVal key As String, ByVal valueType As Type, ByVal defaultValue As Object) As Object
            Dim value As Object = ValueGet(dic, key, defaultValue)
            If value Is Nothing OrElse value Is DBNull.Value Then Return defaultValue
            Return CompilerServices.Conversions.ChangeType(value, valueType)
        End Function

        ''' <summary>The value under key; defaultValue when the key is absent.</summary>
        Public Function ValueGet(ByVal dic As Dictionary(Of String, Object), ByVal key As String, ByVal defaultValue As Object) As Object
            Dim value As Object = Nothing
            If dic Is Nothing OrElse Not dic.TryGetValue(key, value) Then Return defaultValue
            Return value
        End Function

        ''' <summary>Adds the key or replaces its value.</summary>
        Public Sub ValueSet(ByVal dic As Dictionary(Of String, Object), ByVal key As String, ByVal value As Object)
            dic(key) = value
        End Sub

        ''' <summary>True when every key of "k1;k2;" is present; otherwise False with the missing keys in lacking.</summary>
        Public Function KeysExistCheck(ByVal dic As Dictionary(Of String, Object), ByVal keys As String, ByRef lacking As String) As Boolean
            lacking = ""
            For Each key As String In keys.Split(";"c)
                If key <> "" AndAlso (dic Is Nothing OrElse Not dic.ContainsKey(key)) Then lacking &= key & ";"
            Next
            Return lacking = ""
        End Function

        Public Function ConvertFromScriptingDictionary(ByVal sdic As Scripting.Dictionary) As Dictionary(Of String, Object)
            Dim dic As New Dictionary(Of String, Object)
            For Each key As Object In sdic.Keys()
                dic(CStr(key)) = sdic.Item(key)
            Next
            Return dic
        End Function

        Public Function ConvertToScriptingDictionary(ByVal dic As Dictionary(Of String, Object)) As Scripting.Dictionary
            Dim sdic As New Scripting.Dictionary
            For Each pair As KeyValuePair(Of String, Object) In dic
                sdic.Add(pair.Key, pair.Value)
            Next
            Return sdic
        End Function
    End Class
End Namespace
