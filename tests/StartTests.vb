Imports System.Windows.Forms
Imports garlatec

' WinForms under Mono does not bear test classes run side by side.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ' The program starts at MainForm7 (My.Application's main form). Tests begin behind the licence check:
    ' the test sets Authorized in its own process, as the program's own Shift-at-start path does.
    <Fact>
    Public Sub MainWindowLoadsToTheEndAndShowsTheDocumentForm()
        garlatec.My.MySettings.Default.Authorized = True
        Dim main As New MainForm7()
        Try
            main.Show()
            Application.DoEvents()
            ' The probe refuses, so beginner mode stays in the title that Load's Finally sets.
            Assert.StartsWith(AppInfo.AppTitle & AppInfo.AppVersion, main.Text)
            Assert.Contains("初学者模式", main.Text)
            Assert.True(main.IsMdiContainer)
            Assert.Contains(Application.OpenForms.OfType(Of DocumentForm)(), Function(f) f.Visible)
        Finally
            main.Dispose()
        End Try
    End Sub

End Class
