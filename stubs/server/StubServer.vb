' Stand-in for the maker's web servers (update server, video-site pages and the usage/trial
' counter), which cannot be reached: serves files from a folder by host and path on 127.0.0.1:80.
' The counter (www.counter.example/ASP/evalUsage.asp) appends each request's sAction to a log and
' always refuses the trial with a count outside the Short range.
Imports System.IO
Imports System.Net

Module StubServer
    ' Usage: StubServer.exe <folder of hosts> <counter log>
    Sub Main(ByVal args As String())
        Dim root As String = args(0)
        Dim log As String = args(1)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:80/")
        listener.Start()
        Console.WriteLine("stub server listening on port 80")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Try
                Answer(ctx, root, log)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            End Try
            ctx.Response.Close()
        Loop
    End Sub

    Sub Answer(ByVal ctx As HttpListenerContext, ByVal root As String, ByVal log As String)
        Dim host As String = ctx.Request.Url.Host.ToLowerInvariant()
        Dim page As String = Uri.UnescapeDataString(ctx.Request.Url.AbsolutePath)
        Dim body As Byte()
        If host = "www.counter.example" And page.ToLowerInvariant() = "/asp/evalusage.asp" Then
            File.AppendAllText(log, ctx.Request.QueryString("sAction") & vbLf)
            body = Text.Encoding.ASCII.GetBytes("99999")
        Else
            Dim file As String = Path.Combine(root, host, page.TrimStart("/"c))
            If Directory.Exists(file) Then file = Path.Combine(file, "index.htm")
            If Not IO.File.Exists(file) Then
                ctx.Response.StatusCode = 404
                Return
            End If
            body = IO.File.ReadAllBytes(file)
        End If
        ctx.Response.ContentLength64 = body.Length
        ctx.Response.OutputStream.Write(body, 0, body.Length)
    End Sub
End Module
