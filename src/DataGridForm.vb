''' <summary>
''' All controls, including the full-window grid, are set up in the designer partial class.
''' </summary>
Public NotInheritable Class DataGridForm

End Class
