' Stand-in for SkClasses.Common.SkFile (the maker's library, served nowhere):
' text encoding detection and reading a text file.
Imports System.Text

Namespace SkClasses.Common.SkFile
    Public Class SkFile
        ''' <summary>The encoding of bytes: the byte-order mark first, else UTF-8 when the bytes are valid UTF-8, else Shift_JIS.</summary>
        Public Function GetCode(ByVal bytes As Byte()) As Encoding
            If bytes.Length >= 3 AndAlso bytes(0) = &HEF AndAlso bytes(1) = &HBB AndAlso bytes(2) = &HBF Then Return New UTF8Encoding(True)
            If bytes.Length >= 2 AndAlso bytes(0) = &HFF AndAlso bytes(1) = &HFE Then Return Encoding.Unicode
            If bytes.Length >= 2 AndAlso bytes(0) = &HFE AndAlso bytes(1) = &HFF Then Return Encoding.BigEndianUnicode
            Try
                Call New UTF8Encoding(False, True).GetString(bytes)
                Return New UTF8Encoding(False)
            Catch ex As DecoderFallbackException
                Return Encoding.GetEncoding("shift_jis")
            End Try
        End Function

        ''' <summary>Reads the whole file into text, in the encoding GetCode finds.</summary>
        Public Function Textfile_Input(ByVal path As String, ByRef text As String) As Boolean
            Dim bytes As Byte() = System.IO.File.ReadAllBytes(path)
            Dim encoding As Encoding = GetCode(bytes)
            Dim preamble As Integer = encoding.GetPreamble().Length
            text = encoding.GetString(bytes, preamble, bytes.Length - preamble)
            Return True
        End Function
    End Class
End Namespace
