' Stand-in for the bugs/suggestions site www.status-site.example, which can't be reached here.
' The program reaches it as a proxy (http_proxy=http://127.0.0.1:PORT), and it answers only the
' requests whose target is that site:
' - GET /DWBugAllowance.html serves the file of that name from FOLDER, which the user edits
'   (Allow, Disallow or anything else);
' - POST /DWBugReport.html appends the report to FOLDER/Reports.txt, where the user reads it.
' Usage: mono StatusSite.exe FOLDER PORT
Module StatusSite

    Private Const Site As String = "www.status-site.example"

    Sub Main(ByVal Args As String())
        Dim Folder As String = Args(0)
        Dim Listener As New Net.HttpListener
        ' The request's Host is the site's, so the prefix takes any host; Main checks it.
        Listener.Prefixes.Add("http://*:" & Args(1) & "/")
        Listener.Start()
        Console.WriteLine("Serving " & Site & " from " & Folder & " on port " & Args(1))
        Do
            Dim Context As Net.HttpListenerContext = Listener.GetContext()
            Dim Request As Net.HttpListenerRequest = Context.Request
            Dim Status As Integer = 404
            Dim Answer As String = "Not found"
            If Request.Url.Host = Site AndAlso Request.HttpMethod = "GET" AndAlso Request.Url.AbsolutePath = "/DWBugAllowance.html" Then
                Status = 200
                Answer = File.ReadAllText(Path.Combine(Folder, "DWBugAllowance.html"))
            ElseIf Request.Url.Host = Site AndAlso Request.HttpMethod = "POST" AndAlso Request.Url.AbsolutePath = "/DWBugReport.html" Then
                Using Body As New StreamReader(Request.InputStream, Request.ContentEncoding)
                    File.AppendAllText(Path.Combine(Folder, "Reports.txt"), "--- " & Date.Now.ToString("u") & vbLf & Body.ReadToEnd() & vbLf)
                End Using
                Status = 200
                Answer = "Received"
            End If
            Console.WriteLine(Request.HttpMethod & " " & Request.Url.ToString() & " " & Status)
            Dim Bytes As Byte() = Text.Encoding.UTF8.GetBytes(Answer)
            Context.Response.StatusCode = Status
            Context.Response.ContentType = "text/html; charset=utf-8"
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Loop
    End Sub
End Module
