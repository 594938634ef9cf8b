' Stand-in for the vendor's update server (downloads.example), which can't be had here. It serves the
' files of a folder over HTTP on a port of 127.0.0.1 and answers 404 for a file that isn't there. The
' program reaches it unchanged when started with http_proxy=http://127.0.0.1:PORT: its request for
' http://downloads.example/aktual/vergpc.txt is answered from FOLDER/aktual/vergpc.txt.
' Usage: mono UpdateServer.exe FOLDER PORT
Imports System.IO
Imports System.Net

Module UpdateServer
    Sub Main(ByVal args As String())
        Dim folder As String = Path.GetFullPath(args(0))
        Dim listener As New HttpListener()
        ' A proxied request names the vendor's host, so the prefix takes any host on this port.
        listener.Prefixes.Add("http://*:" & args(1) & "/")
        listener.Start()
        Console.WriteLine("Serving " & folder & " at http://127.0.0.1:" & args(1) & "/")
        While True
            Dim context As HttpListenerContext = listener.GetContext()
            Dim file As String = Path.Combine(folder, context.Request.Url.AbsolutePath.TrimStart("/"c))
            If IO.File.Exists(file) Then
                Dim body As Byte() = IO.File.ReadAllBytes(file)
                context.Response.ContentLength64 = body.Length
                context.Response.OutputStream.Write(body, 0, body.Length)
            Else
                context.Response.StatusCode = 404
            End If
            context.Response.Close()
        End While
    End Sub
End Module
