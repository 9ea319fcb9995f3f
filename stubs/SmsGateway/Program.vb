' Stand-in for the SMS gateway the program's Send_sms calls (an outside service): it accepts
' GET http://127.0.0.1:<port>/send?to=<number>&text=<message> and, instead of sending a message,
' appends "<number><TAB><message>" as one line to a log file, so tests can read what was sent.
' Usage: SmsGateway [port] [logfile]   (defaults 15080 and sms-gateway.log in the temp folder)
Imports System.IO
Imports System.Net

Module Program
    Sub Main(ByVal Args() As String)
        Dim Port As String = If(Args.Length > 0, Args(0), "15080")
        Dim LogFile As String = If(Args.Length > 1, Args(1), Path.Combine(Path.GetTempPath(), "sms-gateway.log"))
        Dim Listener As New HttpListener
        Listener.Prefixes.Add("http://127.0.0.1:" & Port & "/")
        Listener.Start()
        Console.WriteLine("SMS gateway stand-in on http://127.0.0.1:" & Port & "/send, log " & LogFile)
        Do
            Dim Context As HttpListenerContext = Listener.GetContext()
            Dim Number As String = Context.Request.QueryString("to")
            Dim Message As String = Context.Request.QueryString("text")
            Dim Answer As String = "OK"
            If Context.Request.Url.AbsolutePath <> "/send" OrElse String.IsNullOrEmpty(Number) OrElse String.IsNullOrEmpty(Message) Then
                Context.Response.StatusCode = 400
                Answer = "need /send?to=...&text=..."
            Else
                File.AppendAllText(LogFile, Number & vbTab & Message.Replace(vbCr, " ").Replace(vbLf, " ") & vbLf)
            End If
            Dim Bytes() As Byte = System.Text.Encoding.UTF8.GetBytes(Answer)
            Context.Response.OutputStream.Write(Bytes, 0, Bytes.Length)
            Context.Response.Close()
        Loop
    End Sub
End Module
