''' <summary>
''' Account lookup for EntryManagerForm's linked-account box: lists the top-level accounts with
''' code in column 0 and name in column 1; the caller takes column 1 of the double-clicked row.
''' </summary>
Public NotInheritable Class LookupForm

    Private Sub LookupForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Same root-account query and columns as EntryManagerForm's account tree.
        Dim accounts As DataTable = LedgerReports.QueryTable(ResourceStrings.GetString(2145854289))
        If accounts IsNot Nothing Then
            ResultGrid.DataSource = accounts.DefaultView.ToTable(False, ResourceStrings.GetString(2145774178), ResourceStrings.GetString(2145699010))
        End If
    End Sub
End Class
