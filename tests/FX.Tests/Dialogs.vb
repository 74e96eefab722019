Imports System.Windows.Forms

''' <summary>Answers the next dialog of a type from the UI loop, as a user would.</summary>
Friend Module Dialogs

    Friend Sub AnswerNext(Of T As Form)(ByVal answer As Action(Of T))
        Dim handler As EventHandler = Nothing
        handler = Sub(sender, e)
                      Dim form As T = Application.OpenForms.OfType(Of T)().FirstOrDefault(Function(f) f.Visible)
                      If form Is Nothing Then Return
                      RemoveHandler Application.Idle, handler
                      answer(form)
                  End Sub
        AddHandler Application.Idle, handler
    End Sub
End Module
