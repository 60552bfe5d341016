Imports System.ComponentModel
Imports System.IO
Imports System.Net

''' <summary>
''' Asks the update address (setting UpdateUrl) for the newest version's number and reports what it
''' gets: "正在检查" first, then "检查失败" when nothing answers, "最新版本" when the version is this
''' one, else the new version's text.
''' </summary>
Public Class UpdateChecker

    Public Delegate Sub UpdateCheckHandler(ByVal sender As Object, ByVal fi As MessageEventArgs)

    Private handler As UpdateCheckHandler

    Public Sub [AddHandler](ByVal h As UpdateCheckHandler)
        handler = CType([Delegate].Combine(handler, h), UpdateCheckHandler)
    End Sub

    Private Sub Report(ByVal text As String)
        If handler IsNot Nothing Then handler(Me, New MessageEventArgs(text))
    End Sub

    Public Sub OnWorkerDoWork(ByVal worker As BackgroundWorker, ByVal e As DoWorkEventArgs)
        Report("正在检查")
        Dim latest As String
        Try
            Using client As New WebClient()
                latest = client.DownloadString(SettingsHelper.GetSettings().UpdateUrl).Trim()
            End Using
        Catch ex As Exception
            Report("检查失败")
            Return
        End Try
        Dim version As Version = Nothing
        If Version.TryParse(latest, version) AndAlso version.Equals(My.Application.Info.Version) Then
            Report("最新版本")
        Else
            Report(latest)
        End If
    End Sub

End Class

''' <summary>How far a download has come: bytes received so far and the file's size.</summary>
Public Class DownloadProgress
    Public ProgressBefore As Long
    Public FileSize As Long
End Class

''' <summary>
''' Downloads the new program from the update address and saves it, reporting its progress.
''' A relative source is taken relative to the setting UpdateUrl.
''' </summary>
Public Class UpdateJob

    Public Delegate Sub UpdateJobHandler(ByVal sender As Object, ByVal e As DownloadProgress)

    Private handler As UpdateJobHandler

    Public Sub OnReportProgress(ByVal h As UpdateJobHandler)
        handler = CType([Delegate].Combine(handler, h), UpdateJobHandler)
    End Sub

    Public Sub DownloadAndSaveFile(ByVal source As String, ByVal path As String)
        Dim address As New Uri(New Uri(SettingsHelper.GetSettings().UpdateUrl), source)
        Dim request As WebRequest = WebRequest.Create(address)
        Using response As WebResponse = request.GetResponse(),
              input As Stream = response.GetResponseStream(),
              output As New FileStream(path, FileMode.Create)
            Dim progress As New DownloadProgress With {.FileSize = response.ContentLength}
            Dim buffer(8191) As Byte
            Dim count As Integer = input.Read(buffer, 0, buffer.Length)
            Do While count > 0
                output.Write(buffer, 0, count)
                progress.ProgressBefore += count
                If handler IsNot Nothing Then handler(Me, progress)
                count = input.Read(buffer, 0, buffer.Length)
            Loop
        End Using
    End Sub

End Class
