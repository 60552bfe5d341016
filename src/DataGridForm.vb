''' <summary>
''' All controls, including the full-window grid, are set up in the designer partial class.
''' As the error list of MasterDetailComponent.ShowRowErrors it also keeps the key of the rows
''' in error and whether any were reported.
''' </summary>
Public NotInheritable Class DataGridForm
    Public ErrorTitle As String
    Public HasErrors As Boolean
End Class
