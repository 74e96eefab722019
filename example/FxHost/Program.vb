Imports System.Xml.Linq

''' <summary>
''' Example host: FxHost &lt;system ID&gt; [key=value ...]. Creates the system's DataOperator, calls DataGet
''' with the parameters (typed as the DataOperators check them) and writes the XML to standard output.
''' </summary>
Module Program

    <STAThread>
    Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("usage: FxHost G2|GI|FJ|FI [key=value ...]")
            Return 2
        End If

        Dim dataOperator As FX.DataOperator
        Select Case args(0).ToUpperInvariant()
            Case "G2" : dataOperator = New FX.DataOperator_G2()
            Case "GI" : dataOperator = New FX.DataOperator_GI()
            Case "FJ" : dataOperator = New FX.DataOperator_FJ()
            Case "FI" : dataOperator = New FX.DataOperator_FI()
            Case Else
                Console.Error.WriteLine("unknown system ID: " & args(0))
                Return 2
        End Select

        Dim parameters As New Dictionary(Of String, Object)
        For Each arg As String In args.Skip(1)
            Dim pos As Integer = arg.IndexOf("="c)
            parameters(arg.Substring(0, pos)) = TypedValue(arg.Substring(0, pos), arg.Substring(pos + 1))
        Next

        Dim xml As XDocument = Nothing
        If dataOperator.DataGet(xml, parameters) Then
            Console.WriteLine(xml.ToString())
            Return 0
        End If
        Console.WriteLine("DataGet returned False")
        Return 1
    End Function

    ''' <summary>The value in the type DictionaryValueTypeCheck expects for the key.</summary>
    Private Function TypedValue(ByVal key As String, ByVal value As String) As Object
        Select Case key
            Case "工事No", "積算No", "指定階層" : Return Integer.Parse(value)
            Case "作成日" : Return Date.Parse(value)
            Case "特別単価表", "経費明細" : Return Boolean.Parse(value)
            Case Else : Return value
        End Select
    End Function
End Module
