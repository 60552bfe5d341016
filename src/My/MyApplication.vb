' Handles any exception that escapes the application by showing it, through a MethodReport built
' from the failing method, in a message box, and then closing the application. Messages that match
' a stored pattern get a Yes/No prompt that can start a process instead of the error box.
Imports System

Namespace My

    Partial Class MyApplication

        Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException

            Dim text As String = e.Exception.Message + ResourceStrings.GetString(2145760364) + e.Exception.StackTrace

            Dim report As New MethodReport(e.Exception.TargetSite)

            ' Like does a pattern match here, not an equality test; on a match the
            ' message-plus-stack text is replaced.
            If e.Exception.Message Like ResourceStrings.GetString(2145806017) Then
                text = ResourceStrings.GetString(2145805849)

                If MessageBox.Show(report.BuildReport(text), AppInfo.AppTitle, MessageBoxButtons.YesNo, MessageBoxIcon.Information) = DialogResult.Yes Then
                    Dim startInfo As New ProcessStartInfo(ResourceStrings.GetString(2145806204))
                    startInfo.WindowStyle = ProcessWindowStyle.Normal
                    System.Diagnostics.Process.Start(startInfo)
                End If
            Else
                MessageBox.Show(report.BuildReport(text), AppInfo.AppTitle, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' Runs after either branch, so the application always exits whatever the user chose.
            e.ExitApplication = True

        End Sub

    End Class

End Namespace
