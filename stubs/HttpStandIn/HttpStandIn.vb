' Stand-in for the web site that receives "Send data to HTTP" (a server that can't be had here):
' an HttpListener on 127.0.0.1 that answers every form it is sent, prints its fields and appends
' them as one line to a file.
' Usage: mono HttpStandIn.exe <port> <file>
Module HttpStandIn

    Sub Main(ByVal args() As String)
        Dim listener As New Net.HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Console.WriteLine("Listening on http://127.0.0.1:{0}/", args(0))
        Do
            Dim context As Net.HttpListenerContext = listener.GetContext()
            Dim body As String
            Using reader As New StreamReader(context.Request.InputStream)
                body = reader.ReadToEnd()
            End Using
            Dim form As Collections.Specialized.NameValueCollection = Web.HttpUtility.ParseQueryString(body)
            Dim line As String = context.Request.HttpMethod & " " & context.Request.Url.AbsolutePath
            For Each key As String In form.AllKeys
                line &= " " & key & "=" & form(key)
            Next
            Console.WriteLine(line)
            File.AppendAllText(args(1), line & Environment.NewLine)
            Dim answer() As Byte = Text.Encoding.UTF8.GetBytes("OK")
            context.Response.OutputStream.Write(answer, 0, answer.Length)
            context.Response.Close()
        Loop
    End Sub

End Module
