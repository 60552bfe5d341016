''' <summary>
''' Refreshes the report viewer each time the form loads.
''' </summary>
Public NotInheritable Class ReportForm4

    Private Sub ReportForm4_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.ReportViewer1.RefreshReport()
    End Sub

End Class
