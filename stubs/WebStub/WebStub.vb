' Stands in for the web sites the program contacts: the connectivity check (http://www.google.com)
' and the IP lookup (http://automation.whatismyip.com/n09230945.asp). Listens on 127.0.0.1 only.
Imports System.Net
Imports System.Text
Imports System.Threading

Public Module WebStub
    Sub Main(args As String())
        Start(If(args.Length > 0, args(0), "http://127.0.0.1:8080/"))
        Thread.Sleep(Timeout.Infinite)
    End Sub

    ' Starts listening on prefix, serves every request in the background, and returns the listener.
    Public Function Start(prefix As String) As HttpListener
        Dim listener As New HttpListener
        listener.Prefixes.Add(prefix)
        listener.Start()
        Dim t As New Thread(Sub() Serve(listener))
        t.IsBackground = True
        t.Start()
        Return listener
    End Function

    Private Sub Serve(listener As HttpListener)
        While listener.IsListening
            Try
                Dim ctx = listener.GetContext()
                Dim text = ""
                If ctx.Request.Url.AbsolutePath = "/n09230945.asp" Then text = ctx.Request.RemoteEndPoint.Address.ToString()
                Dim body = Encoding.UTF8.GetBytes(text)
                ctx.Response.StatusCode = 200
                ctx.Response.ContentType = "text/plain"
                ctx.Response.ContentLength64 = body.Length
                ctx.Response.OutputStream.Write(body, 0, body.Length)
                ctx.Response.Close()
            Catch ex As Exception
                ' Stopped, or the caller went away.
            End Try
        End While
    End Sub
End Module
