' Stand-in for the SMS gateway HTTP service that Cls_Send_SMS_Broadnet talks to (setting "SMS Gateway URL").
' Usage: dotnet SmsGateway.dll <port> <log file>
' Listens on http://127.0.0.1:<port>/ and answers:
'   POST /send     form fields bulk_id, numbers (comma-separated), text, sender, international (0/1):
'                  appends one line per number to the log file and answers 200 "OK:<count>";
'                  without numbers, text or sender it answers 400 "ERROR:<what is missing>".
'   GET  /balance  (?account=..): answers 200 "BALANCE:<credits>", the starting credit less the
'                  messages in the log file.
' Log line (tab-separated): time (ISO), bulk_id, sender, number, international, text
' (backslash, tab, CR and LF written as \\, \t, \r, \n).
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Web

Module Program
    Const StartingCredit As Integer = 10000
    Private ReadOnly LogLock As New Object()

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SmsGateway <port> <log file>")
            Return 2
        End If
        Dim port As Integer = CInt(args(0))
        Dim logFile As String = args(1)

        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & port & "/")
        listener.Start()
        Console.WriteLine("SMS gateway stand-in listening on http://127.0.0.1:" & port & "/, log " & logFile)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Handle(context, logFile)
            Catch ex As Exception
                Console.Error.WriteLine(ex.ToString())
                Try
                    Answer(context, 500, "ERROR:" & ex.Message)
                Catch
                End Try
            End Try
        Loop
    End Function

    Sub Handle(context As HttpListenerContext, logFile As String)
        Dim request As HttpListenerRequest = context.Request
        Dim path As String = request.Url.AbsolutePath.TrimEnd("/"c).ToLowerInvariant()

        If path.EndsWith("/send") AndAlso request.HttpMethod = "POST" Then
            Dim body As String
            Using reader As New StreamReader(request.InputStream, Encoding.UTF8)
                body = reader.ReadToEnd()
            End Using
            Dim form = HttpUtility.ParseQueryString(body, Encoding.UTF8)
            Dim numbers As String() = (If(form("numbers"), "")).Split(","c).Select(Function(n) n.Trim()).Where(Function(n) n <> "").ToArray()
            Dim text As String = If(form("text"), "")
            Dim sender As String = If(form("sender"), "")
            Dim missing As New List(Of String)
            If numbers.Length = 0 Then missing.Add("numbers")
            If text = "" Then missing.Add("text")
            If sender = "" Then missing.Add("sender")
            If missing.Count > 0 Then
                Answer(context, 400, "ERROR:missing " & String.Join(",", missing))
                Return
            End If
            Dim stamp As String = DateTime.Now.ToString("yyyy-MM-ddTHH:mm:ss")
            Dim lines As New StringBuilder()
            For Each number In numbers
                lines.Append(String.Join(vbTab, stamp, If(form("bulk_id"), ""), Escape(sender), number, If(form("international"), "0"), Escape(text))).Append(vbLf)
            Next
            SyncLock LogLock
                File.AppendAllText(logFile, lines.ToString(), New UTF8Encoding(False))
            End SyncLock
            Answer(context, 200, "OK:" & numbers.Length)

        ElseIf path.EndsWith("/balance") AndAlso request.HttpMethod = "GET" Then
            Dim sent As Integer = 0
            SyncLock LogLock
                If File.Exists(logFile) Then sent = File.ReadAllLines(logFile).Count(Function(l) l <> "")
            End SyncLock
            Answer(context, 200, "BALANCE:" & (StartingCredit - sent))

        Else
            Answer(context, 404, "ERROR:unknown request " & request.HttpMethod & " " & request.Url.AbsolutePath)
        End If
    End Sub

    Function Escape(s As String) As String
        Return s.Replace("\", "\\").Replace(vbTab, "\t").Replace(vbCr, "\r").Replace(vbLf, "\n")
    End Function

    Sub Answer(context As HttpListenerContext, status As Integer, text As String)
        Dim data As Byte() = Encoding.UTF8.GetBytes(text)
        context.Response.StatusCode = status
        context.Response.ContentType = "text/plain; charset=utf-8"
        context.Response.ContentLength64 = data.Length
        context.Response.OutputStream.Write(data, 0, data.Length)
        context.Response.Close()
        Console.WriteLine(context.Request.HttpMethod & " " & context.Request.Url.PathAndQuery & " -> " & status & " " & text)
    End Sub
End Module
