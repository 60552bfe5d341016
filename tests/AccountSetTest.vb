Imports System.IO
Imports System.Windows.Forms
Imports garlatec

' Base of the test classes that run on an account set: each test gets a new one, made by
' DataBaseInf.CreateAccountSet in a temporary file and opened through the program's connection string setting,
' with a fresh AppInfo.CurrentData; afterwards the windows this thread made are closed and the settings restored.
<Collection("AccountSet")>
Public MustInherit Class AccountSetTest
    Implements IDisposable

    Protected ReadOnly _path As String = Path.Combine(Path.GetTempPath(), "accountset-" & Guid.NewGuid().ToString("N") & ".hjz")
    Private ReadOnly _saved As String = SettingsHelper.GetSettings().accConnectionString
    Private ReadOnly _savedData As AppInfo.ProgramConfig = AppInfo.CurrentData

    Protected Sub New()
        DataBaseInf.CreateAccountSet(_path)
        SettingsHelper.GetSettings().accConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _path & ";Persist Security Info=False;"
        AppInfo.CurrentData = New AppInfo.ProgramConfig()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f As Form In Application.OpenForms.Cast(Of Form)().Where(Function(w) Not w.InvokeRequired).ToList()
            f.Dispose()
        Next
        SettingsHelper.GetSettings().accConnectionString = _saved
        AppInfo.CurrentData = _savedData
        File.Delete(_path)
    End Sub

End Class
