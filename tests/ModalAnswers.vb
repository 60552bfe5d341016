Imports System.Reflection
Imports System.Windows.Forms

' Shared by the form tests: answers the modal forms and message boxes that a handler opens.
Friend Module ModalAnswers

    ' Runs action while a timer answers each modal form: a message box gets the button named answer, any other
    ' modal form is handed to fill (if given) and else closed. Returns the message texts and the forms' class names.
    Friend Function Answering(ByVal action As Action, Optional ByVal answer As String = "OK", Optional ByVal fill As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each box As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                    If box.GetType().Name = "MessageBoxForm" Then
                        seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                        Dim button As Button = box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = answer)
                        If button IsNot Nothing Then button.PerformClick() Else box.Close()
                    ElseIf Not seen.Contains(box.GetType().Name) OrElse fill Is Nothing Then
                        seen.Add(box.GetType().Name)
                        If fill IsNot Nothing Then fill(box) Else box.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Stop()
            timer.Dispose()
        End Try
        Return seen
    End Function

End Module
