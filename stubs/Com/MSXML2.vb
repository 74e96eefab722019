' Stand-in for the COM class MSXML2.DOMDocument (msxml), which this machine lacks:
' async, load(path) and the loaded document's XML text, on System.Xml (loading is always synchronous).
Namespace MSXML2
    Public Class DOMDocument
        Private ReadOnly _document As New System.Xml.XmlDocument

        Public Property async As Boolean

        Public Function load(ByVal xmlSource As Object) As Boolean
            Try
                _document.Load(CStr(xmlSource))
                Return True
            Catch ex As System.Xml.XmlException
                Return False
            End Try
        End Function

        Public ReadOnly Property xml As String
            Get
                Return _document.OuterXml
            End Get
        End Property
    End Class
End Namespace
