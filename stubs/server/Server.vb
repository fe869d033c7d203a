' Stand-in for the maker's web server, which cannot be had here: answers the pages the program
' calls, on 127.0.0.1 only. Usage: mono Server.exe PORT FOLDER
' A page's answer is the file of that path in FOLDER (the query is not read), so a run can set the
' net config, the message or the version by writing those files. upmb.asp keeps each upload as a
' line of upmb_cl.txt or upmb_mb.txt in FOLDER, which can be read back as pages too.
Imports System.IO
Imports System.Net
Imports System.Text

Module Server

    Sub Main(ByVal args() As String)
        Dim root As String = Path.GetFullPath(args(1))
        Dim listener As New HttpListener
        listener.Prefixes.Add("http://127.0.0.1:" & args(0) & "/")
        listener.Start()
        Do
            Dim c As HttpListenerContext = listener.GetContext()
            Dim page As String = c.Request.Url.AbsolutePath.TrimStart("/"c)
            Dim file As String = Path.Combine(root, page)
            Dim body As String = ""
            If page = "upmb.asp" Then
                Dim q = c.Request.QueryString
                IO.File.AppendAllText(Path.Combine(root, "upmb_" & q("act") & ".txt"), q("usermid") & " " & q("sn") & " " & If(q("cli"), q("mb")) & vbLf)
                body = "ok"
            ElseIf IO.File.Exists(file) Then
                body = IO.File.ReadAllText(file)
            Else
                c.Response.StatusCode = 404
            End If
            Dim bytes() As Byte = Encoding.UTF8.GetBytes(body)
            c.Response.ContentType = "text/html; charset=utf-8"
            c.Response.OutputStream.Write(bytes, 0, bytes.Length)
            c.Response.Close()
        Loop
    End Sub

End Module
