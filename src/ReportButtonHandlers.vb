''' <summary>Forwards a click to a toolbar button of a report viewer (LedgerReports.ConfigureReportViewer).</summary>
Public NotInheritable Class ButtonHandler
    Public Button As ToolStripButton

    Public Sub OnClick(ByVal sender As Object, ByVal e As EventArgs)
        Button.PerformClick()
    End Sub
End Class

''' <summary>Closes the form hosting a report viewer when its added button is clicked.</summary>
Public NotInheritable Class ParentFormHandler
    Public Form As Form

    Public Sub OnClick(ByVal sender As Object, ByVal e As EventArgs)
        Form.Dispose()
    End Sub
End Class
