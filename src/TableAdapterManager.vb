Option Strict Off
Option Explicit On

Partial Public Class TableAdapterManager
End Class
