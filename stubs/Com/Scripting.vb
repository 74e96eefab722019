' Stand-in for the COM class Scripting.Dictionary (scrrun.dll), which this machine lacks:
' the members FX and its callers use, kept in insertion order as the COM class does.
Namespace Scripting
    Public Class Dictionary
        Private ReadOnly _keys As New System.Collections.Generic.List(Of Object)
        Private ReadOnly _items As New System.Collections.Generic.Dictionary(Of Object, Object)

        Public Sub Add(ByVal Key As Object, ByVal Item As Object)
            _items.Add(Key, Item)
            _keys.Add(Key)
        End Sub

        Default Public ReadOnly Property Item(ByVal Key As Object) As Object
            Get
                Dim value As Object = Nothing
                _items.TryGetValue(Key, value)
                Return value
            End Get
        End Property

        Public Function Keys() As Object()
            Return _keys.ToArray()
        End Function
    End Class
End Namespace
