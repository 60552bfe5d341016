''' <summary>
''' One-line input dialog (AccountManagerForm: new payment account / payer). The caller reads
''' ToolStripTextBox1 after OK.
''' </summary>
Public NotInheritable Class InputDialog

    Private Sub ClearMenuItems_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click, ToolStripMenuItem9.Click
        ToolStripTextBox1.Clear()
    End Sub
End Class
