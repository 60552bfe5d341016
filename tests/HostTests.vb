Imports System.IO
Imports System.Net
Imports System.Threading
Imports garlatec

Public Class HostTests

    ' A small update server on 127.0.0.1 that answers every request with the given bytes.
    Private Shared Function Serve(ByVal body As Byte(), ByRef url As String) As HttpListener
        Dim port As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        port = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Dim t As New Thread(Sub()
                                Try
                                    Do
                                        Dim ctx = listener.GetContext()
                                        ctx.Response.ContentLength64 = body.Length
                                        ctx.Response.OutputStream.Write(body, 0, body.Length)
                                        ctx.Response.Close()
                                    Loop
                                Catch
                                End Try
                            End Sub)
        t.IsBackground = True
        t.Start()
        url = "http://127.0.0.1:" & port & "/version.txt"
        Return listener
    End Function

    Private Shared Function Check() As List(Of String)
        Dim messages As New List(Of String)
        Dim checker As New UpdateChecker()
        checker.AddHandler(Sub(sender, fi) messages.Add(fi.Message))
        checker.OnWorkerDoWork(Nothing, Nothing)
        Return messages
    End Function

    <Fact>
    Public Sub UpdateCheckerReportsNewSameAndFailedChecks()
        Dim url As String = Nothing
        Dim newer = Serve(Text.Encoding.ASCII.GetBytes("9.1.2.3"), url)
        garlatec.My.MySettings.Default.UpdateUrl = url
        Assert.Equal({"正在检查", "9.1.2.3"}, Check())
        newer.Close()
        Assert.Equal({"正在检查", "检查失败"}, Check())
        Dim same = Serve(Text.Encoding.ASCII.GetBytes(GetType(UpdateChecker).Assembly.GetName().Version.ToString()), url)
        garlatec.My.MySettings.Default.UpdateUrl = url
        Assert.Equal({"正在检查", "最新版本"}, Check())
        same.Close()
    End Sub

    <Fact>
    Public Sub UpdateJobDownloadsTheFileWithProgress()
        Dim url As String = Nothing
        Dim body(20000) As Byte
        body(20000) = 7
        Dim server = Serve(body, url)
        garlatec.My.MySettings.Default.UpdateUrl = url
        Dim target As String = Path.GetTempFileName()
        Dim last As DownloadProgress = Nothing
        Dim job As New UpdateJob()
        job.OnReportProgress(Sub(sender, e) last = e)
        job.DownloadAndSaveFile("garlatec.exe", target)
        server.Close()
        Assert.Equal(body, File.ReadAllBytes(target))
        Assert.Equal(CLng(body.Length), last.ProgressBefore)
        Assert.Equal(last.FileSize, last.ProgressBefore)
    End Sub

    <Fact>
    Public Sub HashComponentHashesWithMd5()
        Assert.Equal("00000000", HashUtilities.Execute("", True, True))
        Assert.Equal(HashUtilities.Md5Hex("abc"), HashUtilities.Execute("abc", True, True))
        Assert.Equal(HashUtilities.Md5Hex("abc").Substring(8, 16), HashUtilities.Execute("abc", True, False))
    End Sub

    <Fact>
    Public Sub SystemInfoFormFillsWhatThisMachineSays()
        Using form As New SystemInfoForm()
            form.Show()
            Application.DoEvents()
            Assert.Equal(My.Computer.Info.OSFullName, form.OsList.Items(0).SubItems(1).Text)
        End Using
    End Sub

End Class
