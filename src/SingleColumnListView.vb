''' <summary>
''' A ListView with one column, whose header text is looked up from resources, and an AddLine helper
''' that appends one text row.
''' </summary>
Public NotInheritable Class SingleColumnListView
    Inherits ListView
    Public Sub New()
        MyBase.New()
        Me.Columns.Add(ResourceStrings.ect(2145666991))
        Me.Columns(0).Width = -2
    End Sub
    Public Sub AddLine(ByVal text As String)
        Dim item As New ListViewItem(text)
        Me.Items.Add(item)
    End Sub
End Class
