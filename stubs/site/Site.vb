' Stand-in for the games site and every other site that brilador opens, none of which this machine
' can reach: a small HTTP server that the browser engine reaches through http_proxy. It answers any
' address with a page built from that address; no page is stored.

Public Module Site

    ''' <summary>Serves on the port given, until the process is stopped.</summary>
    Public Sub Main(ByVal args As String())
        Serve(Listen(CInt(args(0))))
    End Sub

    Public Function Listen(ByVal port As Integer) As HttpListener
        ' A proxy is asked for every host, so the prefix takes any host; Mono's HttpListener then
        ' listens on every address of this machine, the engine reaching it at 127.0.0.1.
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Return listener
    End Function

    Public Sub Serve(ByVal listener As HttpListener)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Dim body As Byte() = Text.Encoding.UTF8.GetBytes(PageFor(context.Request.Url))
            context.Response.ContentType = "text/html; charset=utf-8"
            context.Response.ContentLength64 = body.Length
            context.Response.OutputStream.Write(body, 0, body.Length)
            context.Response.Close()
        Loop
    End Sub

    ''' <summary>
    ''' The page's title and heading name the host and path; for the games site's
    ''' games/&lt;show&gt;/&lt;theme&gt;/&lt;age&gt;/index.jhtml they name the show, theme and age too.
    ''' </summary>
    Private Function PageFor(ByVal address As Uri) As String
        Dim title As String = address.Host & address.AbsolutePath
        Dim parts As String() = address.AbsolutePath.Split("/"c)
        If parts.Length = 6 AndAlso parts(1) = "games" AndAlso parts(5) = "index.jhtml" Then
            title = "Games: show " & parts(2) & ", theme " & parts(3) & ", age " & parts(4) & " - " & title
        End If
        title = WebUtility.HtmlEncode(title)
        Return "<html><head><title>" & title & "</title></head><body><h1>" & title & "</h1></body></html>"
    End Function

End Module
