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

    ' A failed licence or start-count check ends the start after its message: the window closes without its own
    ' closing question (answered "No" here, which would keep it) and nothing after the check runs.
    <Fact>
    Public Sub FailedLicenceOrStartCountCheckEndsTheStartAfterItsMessage()
        Dim settings = garlatec.My.MySettings.Default
        Dim authorized = settings.Authorized, times = settings.UnconnectLogTimes
        Try
            For Each overCount In {False, True}
                settings.Authorized = overCount
                settings.UnconnectLogTimes = If(overCount, 181, 0)
                garlatec.My.MyProject.Forms.DocumentForm = Nothing
                Dim main As New MainForm7()
                Dim seen = ModalAnswers.Answering(Sub()
                                                      main.Show()
                                                      Application.DoEvents()
                                                  End Sub, "No")
                Assert.StartsWith(If(overCount, "已经提交目的", "此帐套还未被授权"), Assert.Single(seen))
                Assert.True(main.IsDisposed)
                Assert.Null(garlatec.My.MyProject.Forms.m_DocumentForm)
            Next
        Finally
            settings.Authorized = authorized
            settings.UnconnectLogTimes = times
        End Try
    End Sub

End Class
