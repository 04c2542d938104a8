' Stand-in for Microsoft SQL Server: speaks TDS 7.4 over TCP on 127.0.0.1; the data is kept in SQLite files by the engine.
' Command line: SqlServer <port> <dataFolder> [--script <database> <file.sql>]...
Imports SqlServerStandIn

Module Program

    Function Main(args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer <port> <dataFolder> [--script <database> <file.sql>]...")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        Dim engine As New SqlEngine(args(1))
        Dim i = 2
        While i < args.Length
            If args(i) = "--script" AndAlso i + 2 < args.Length Then
                Try
                    engine.RunScript(args(i + 1), args(i + 2))
                Catch ex As Exception
                    Console.Error.WriteLine("script " & args(i + 2) & ": " & ex.Message)
                End Try
                i += 3
            Else
                Console.Error.WriteLine("unknown argument: " & args(i))
                Return 2
            End If
        End While
        Dim server As New TdsServer(engine, port)
        server.Run()
        Return 0
    End Function

End Module
