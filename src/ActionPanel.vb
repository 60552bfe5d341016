''' <summary>
''' Button click handlers that open forms modally through the My.Forms default instances, each
''' blocking until its form closes. The first button opens RecordEditorForm2, and the second, third
''' and fifth open MainForm8. The fourth opens DataBrowserForm only when MainForm8 closes with
''' DialogResult.OK.
''' </summary>
Public NotInheritable Class ActionPanel

    Private Sub FirstButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.Click
        Call My.Forms.RecordEditorForm2.ShowDialog()
    End Sub
    Private Sub SecondButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.Click
        Call My.Forms.MainForm8.ShowDialog()
    End Sub
    Private Sub ThirdButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdButton.Click
        Call My.Forms.MainForm8.ShowDialog()
    End Sub

    Private Sub FourthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthButton.Click
        If My.Forms.MainForm8.ShowDialog = DialogResult.OK Then
            Call My.Forms.DataBrowserForm.ShowDialog()
        End If
    End Sub

    Private Sub FifthButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthButton.Click
        Call My.Forms.MainForm8.ShowDialog()
    End Sub
End Class
