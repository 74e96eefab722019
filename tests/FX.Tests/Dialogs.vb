Imports System.Reflection
Imports System.Windows.Forms

''' <summary>Answers the next dialog of a type from the UI loop, as a user would.</summary>
Friend Module Dialogs

    Friend Sub AnswerNext(Of T As Form)(ByVal answer As Action(Of T), Optional ByVal which As Func(Of T, Boolean) = Nothing)
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible AndAlso (which Is Nothing OrElse which(f)))
                      If form Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      answer(form)
                  End Sub
        AddHandler Application.Idle, handler
    End Sub

    ''' <summary>Closes the next message box.</summary>
    Friend Sub CloseNextMessageBox()
        AnswerNext(Of Form)(Sub(box) box.Close(), Function(f) f.GetType().Name.Contains("MessageBox"))
    End Sub

    ''' <summary>Calls a protected method (an On... event raiser or a handler), as the UI loop would.</summary>
    Friend Sub Raise(ByVal target As Object, ByVal handler As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Sub
End Module
