Imports System.IO
Imports System.Net
Imports System.Text

Module HttpHelper

    ''' <summary>
    ''' Sends postData as the request body and returns the response text with surrounding whitespace
    ''' trimmed, or Nothing when GetResponse returns Nothing. Nothing here catches exceptions, so
    ''' network and HTTP errors reach the caller.
    ''' </summary>
    Private Function PostRequest(url As String, postData As String) As String
        Dim result As String


        Dim request As HttpWebRequest = DirectCast(WebRequest.Create(url), HttpWebRequest)
        request.ContentType = ResourceStrings.ect(2145773462)
        request.Headers.Add(ResourceStrings.ect(2145773486), ResourceStrings.ect(2145773521))
        request.ProtocolVersion = New Version(ResourceStrings.ect(2145773562))
        request.Method = ResourceStrings.ect(2145773552)
        ' Encoding.ASCII turns any non-ASCII character into '?'. ContentLength is taken from the
        ' byte count, which is what the server reads.
        Dim bytes As Byte() = Encoding.ASCII.GetBytes(postData)
        request.ContentLength = bytes.Length
        ' The body has to be written and the stream closed before GetResponse sends the request.
        Dim requestStream As Stream = request.GetRequestStream()
        requestStream.Write(bytes, 0, bytes.Length)
        requestStream.Close()

        Dim response As WebResponse = request.GetResponse()
        Dim reader As StreamReader
        If response Is Nothing Then
            result = Nothing
        Else
            reader = New StreamReader(response.GetResponseStream())
            result = reader.ReadToEnd().Trim()
            reader.Close()
            response.Close()
        End If
        PostRequest = result
    End Function


    ''' <summary>
    ''' Reads a page with redirects followed and decodes it with the caller's encoding. Any
    ''' exception becomes a returned string made of a prefix plus the exception message, so error
    ''' text comes back the same way as page content.
    ''' </summary>
    Public Function FetchPage(url As String, encoding As Encoding, extra As String) As String
        Dim request As HttpWebRequest
        Dim content As String
        Dim webRequest As HttpWebRequest
        Dim responseStream As Stream = Nothing
        Dim result As String
        Try
            webRequest = DirectCast(System.Net.WebRequest.Create(url), HttpWebRequest)
            request = webRequest
            request.AllowAutoRedirect = True
            request.UserAgent = ResourceStrings.ect(2145773551)
            request.Accept = ResourceStrings.ect(2145773388)
            request = Nothing
            Dim response As HttpWebResponse = DirectCast(webRequest.GetResponse(), HttpWebResponse)
            responseStream = response.GetResponseStream()
            Dim reader As StreamReader = New StreamReader(responseStream, encoding)
            content = reader.ReadToEnd()
            responseStream.Close()
        Catch ex As Exception
            Dim err As Exception = ex
            content = ResourceStrings.ect(2145772678) + err.Message
        Finally
            ' This runs on success as well, so the stream can be closed twice; closing an
            ' already-closed Stream has no effect.
            If responseStream IsNot Nothing Then
                responseStream.Close()
            End If
        End Try

        result = content
        Return result
    End Function


End Module
