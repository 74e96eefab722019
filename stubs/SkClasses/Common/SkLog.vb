' Stand-in for SkClasses.Common.SkLog (the maker's library, served nowhere):
' the event log and a plain log file.
Imports System.Diagnostics

Namespace SkClasses.Common.SkLog
    Public Class SKEventLog
        Public Property Source As String = "SkClasses"

        Public Sub WriteEntry(ByVal message As String, ByVal type As EventLogEntryType, Optional ByVal eventID As Integer = 0)
            Try
                EventLog.WriteEntry(Source, message, type, eventID)
            Catch ex As Exception When TypeOf ex Is System.Security.SecurityException OrElse TypeOf ex Is InvalidOperationException
                ' No right to register the source: the file log still has the message.
            End Try
        End Sub
    End Class

    Public Class SKFileLog
        Public Property FilePath As String = System.IO.Path.Combine(System.IO.Path.GetTempPath(), "SkClasses.log")

        Public Sub Append(ByVal message As String, ByVal type As EventLogEntryType, Optional ByVal eventID As Integer = 0)
            System.IO.File.AppendAllText(FilePath, String.Format("{0:yyyy/MM/dd HH:mm:ss}{1}{2}{1}{3}{1}{4}{5}", DateTime.Now, vbTab, type, eventID, message, Environment.NewLine))
        End Sub
    End Class
End Namespace
