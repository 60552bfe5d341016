''' <summary>
''' A form that shows a report page in its WebBrowser and closes itself when that page navigates to
''' a URL naming this application. ShowHtml wraps a JSON string between two HTML resources. The
''' Navigating handler saves the current revision number into the settings before the form closes.
''' With the form having key events, Ctrl+R opens a system-info dialog modally.
''' </summary>
Public NotInheritable Class HelpBrowserForm

    Public _message As String


    ''' <summary>
    ''' 构造参数 KeyPreview = True 原因这样可以同时监听 WebBrowser 和 Form 事件  
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub HelpBrowserForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Control AndAlso e.KeyCode = Keys.R Then
            My.Forms.SystemInfoForm.ShowDialog()
        End If
    End Sub

    Public Sub ShowHtml(ByVal json As String)
        Browser.ScrollBarsEnabled = False
        Browser.DocumentText = My.Resources.Report_Html_Head & json & My.Resources.Report_Html_Rear
    End Sub

    Private Sub Browser_Navigating(sender As Object, e As WebBrowserNavigatingEventArgs) Handles Browser.Navigating
        Try
            ' The URL is split on "/" and the second segment is compared with the app id, so a URL
            ' with no slash is ignored.
            Dim url = Split(e.Url.ToString(), "/")
            If url.Length > 1 Then
                Select Case url(1)
                    Case AppInfo.app_id

                        SettingsHelper.GetSettings()("version") = CLng(My.Application.Info.Version.Revision)
                        SettingsHelper.GetSettings().Save()
                        Me.Close()
                End Select
            End If
        Catch ex As Exception
            ' Any exception raised while saving settings or closing is shown in a message box
            ' instead of leaving the event handler.
            MsgBox(ex.Message, MsgBoxStyle.Exclamation, AppInfo.AppTitle)
        End Try

    End Sub
End Class
