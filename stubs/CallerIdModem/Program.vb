' Stand-in for the caller-ID modem on the serial port named by the COM_PORT setting (Frm_Main opens it,
' sends AT and AT+VCID=1, and its Timer2 reads the caller's number after "NMBR").
' socat gives the program a pseudo-terminal and joins it to this program's standard input and output:
'   socat PTY,link=<COM_PORT path>,raw,echo=0 EXEC:"dotnet CallerIdModem.dll <calls file>"
' Each command line the program sends that starts with AT is answered "OK".
' Each line appended to <calls file> (a phone number) plays one incoming call as a modem with caller ID
' on reports it:  RING, DATE = MMDD, TIME = HHMM, NMBR = <number>, RING (lines ended by CR LF).
Imports System.IO
Imports System.Text
Imports System.Threading

Module Program
    Private ReadOnly Output As Stream = Console.OpenStandardOutput()
    Private ReadOnly OutLock As New Object()

    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: CallerIdModem <calls file>")
            Return 2
        End If
        Dim callsFile As String = args(0)
        If Not File.Exists(callsFile) Then File.WriteAllText(callsFile, "")

        Dim watcher As New Thread(Sub() PlayCalls(callsFile)) With {.IsBackground = True}
        watcher.Start()

        ' Commands from the program, one per CR or LF.
        Dim input As Stream = Console.OpenStandardInput()
        Dim line As New StringBuilder()
        Dim b As Integer = input.ReadByte()
        While b >= 0
            If b = 13 OrElse b = 10 Then
                If line.ToString().Trim().StartsWith("AT", StringComparison.OrdinalIgnoreCase) Then Send("OK" & vbCrLf)
                line.Clear()
            Else
                line.Append(ChrW(b))
            End If
            b = input.ReadByte()
        End While
        Return 0
    End Function

    Sub PlayCalls(callsFile As String)
        Dim played As Integer = File.ReadAllLines(callsFile).Length
        Do
            Thread.Sleep(300)
            Dim lines As String() = File.ReadAllLines(callsFile)
            While played < lines.Length
                Dim number As String = lines(played).Trim()
                played += 1
                If number = "" Then Continue While
                Dim now As DateTime = DateTime.Now
                Send("RING" & vbCrLf & vbCrLf & "DATE = " & now.ToString("MMdd") & vbCrLf & "TIME = " & now.ToString("HHmm") & vbCrLf &
                     "NMBR = " & number & vbCrLf & vbCrLf & "RING" & vbCrLf)
                Console.Error.WriteLine("call from " & number)
            End While
        Loop
    End Sub

    Sub Send(text As String)
        Dim data As Byte() = Encoding.ASCII.GetBytes(text)
        SyncLock OutLock
            Output.Write(data, 0, data.Length)
            Output.Flush()
        End SyncLock
    End Sub
End Module
