Option Explicit On

Partial Public NotInheritable Class MainForm

End Class
