' Stand-in for the update server www.updates.example (a hosts entry points that name at this
' machine). Serves GET /DISCo/Update.exe from a file, by default the stand-in Update.exe built
' beside this program; anything else is 404.
' Usage: mono UpdateServer.exe [port (default 80)] [file to serve]
Imports System.IO
Imports System.Net

Module UpdateServer
    Sub Main(ByVal args() As String)
        Dim port As String = If(args.Length > 0, args(0), "80")
        Dim file As String = If(args.Length > 1, args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Update.exe"))
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://*:" & port & "/")
        listener.Start()
        Console.WriteLine("Serving " & file & " as http://www.updates.example:" & port & "/DISCo/Update.exe")
        Do
            Dim ctx As HttpListenerContext = listener.GetContext()
            Dim res As HttpListenerResponse = ctx.Response
            If ctx.Request.HttpMethod = "GET" And ctx.Request.Url.AbsolutePath = "/DISCo/Update.exe" And System.IO.File.Exists(file) Then
                Dim data() As Byte = System.IO.File.ReadAllBytes(file)
                res.ContentType = "application/octet-stream"
                res.ContentLength64 = data.Length
                res.OutputStream.Write(data, 0, data.Length)
            Else
                res.StatusCode = 404
            End If
            Console.WriteLine(ctx.Request.HttpMethod & " " & ctx.Request.Url.AbsolutePath & " " & res.StatusCode)
            res.Close()
        Loop
    End Sub
End Module
