' SQL Server stand-in: the TDS 7.4 server (MS-TDS): PRELOGIN (with TLS when the client asks for it), LOGIN7,
' SQL batches, RPC (sp_executesql and stored procedures), transaction-manager requests and attention; answers carry
' the engine's results as SQL Server's token stream.
Imports System.Collections.Generic
Imports System.IO
Imports System.Net
Imports System.Net.Security
Imports System.Net.Sockets
Imports System.Security.Authentication
Imports System.Security.Cryptography
Imports System.Security.Cryptography.X509Certificates
Imports System.Text
Imports System.Threading
Imports SqlServerStandIn.TdsTypes

Namespace SqlServerStandIn

    Public Class TdsServer
        Private ReadOnly _engine As ISqlEngine
        Private ReadOnly _port As Integer
        Friend ReadOnly Certificate As X509Certificate2
        Private _nextSpid As Integer = 51

        Public Sub New(engine As ISqlEngine, port As Integer)
            _engine = engine
            _port = port
            Certificate = MakeCertificate()
        End Sub

        ''' <summary>A self-signed certificate for the TLS that encrypted connections ask for.</summary>
        Private Shared Function MakeCertificate() As X509Certificate2
            Using rsa As RSA = RSA.Create(2048)
                Dim req As New CertificateRequest("CN=localhost", rsa, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1)
                Dim san As New SubjectAlternativeNameBuilder()
                san.AddDnsName("localhost")
                san.AddIpAddress(IPAddress.Loopback)
                req.CertificateExtensions.Add(san.Build())
                req.CertificateExtensions.Add(New X509EnhancedKeyUsageExtension(New OidCollection From {New Oid("1.3.6.1.5.5.7.3.1")}, False))
                Using cert = req.CreateSelfSigned(DateTimeOffset.UtcNow.AddDays(-1), DateTimeOffset.UtcNow.AddYears(5))
                    Return X509CertificateLoader.LoadPkcs12(cert.Export(X509ContentType.Pfx), Nothing)
                End Using
            End Using
        End Function

        ''' <summary>Listens on 127.0.0.1 and serves each connection on its own thread, until the process ends.</summary>
        Public Sub Run()
            Dim listener As New TcpListener(IPAddress.Loopback, _port)
            listener.Start()
            Console.WriteLine("listening on 127.0.0.1:" & _port)
            Do
                Dim client = listener.AcceptTcpClient()
                client.NoDelay = True
                Dim spid = Interlocked.Increment(_nextSpid)
                Dim conn As New TdsConnection(_engine, client, Me, spid)
                Dim t As New Thread(AddressOf conn.Run)
                t.IsBackground = True
                t.Start()
            Loop
        End Sub
    End Class

    ''' <summary>One client connection.</summary>
    Friend Class TdsConnection
        Private Const TokDone As Byte = &HFD
        Private Const TokDoneProc As Byte = &HFE
        Private Const TokDoneInProc As Byte = &HFF
        Private Const DoneMore As Integer = &H1
        Private Const DoneError As Integer = &H2
        Private Const DoneCount As Integer = &H10
        Private Const DoneAttn As Integer = &H20
        Private Const CmdSelect As Integer = &HC1

        Private ReadOnly _engine As ISqlEngine
        Private ReadOnly _client As TcpClient
        Private ReadOnly _server As TdsServer
        Private _io As TdsPacketIO
        Private _session As ISqlSession
        Private _loginDatabase As String
        Private _database As String
        Private _txDescriptor As Long
        Private _nextDescriptor As Long = 0
        Private _txReported As Boolean
        Private _txName As String = ""

        Public Sub New(engine As ISqlEngine, client As TcpClient, server As TdsServer, spid As Integer)
            _engine = engine
            _client = client
            _server = server
            _io = New TdsPacketIO(client.GetStream()) With {.Spid = spid}
        End Sub

        Public Sub Run()
            Try
                Do
                    Dim type As Byte, status As Byte
                    Dim msg = _io.ReadMessage(type, status)
                    If msg Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 : HandlePrelogin(msg)
                        Case &H10 : HandleLogin(msg)
                        Case &H1 : HandleRequest(status, Sub(resp) SqlBatch(msg, resp))
                        Case &H3 : HandleRequest(status, Sub(resp) Rpc(msg, resp))
                        Case &HE : HandleRequest(status, Sub(resp) TransactionManager(msg, resp))
                        Case &H6
                            Dim w As New TdsWriter()
                            WriteDone(w, TokDone, DoneAttn, 0, 0)
                            _io.WriteMessage(&H4, w.ToArray())
                        Case Else
                            Console.Error.WriteLine("TDS: message type 0x" & type.ToString("X2") & " not handled")
                    End Select
                Loop
            Catch ex As IOException
                ' client went away
            Catch ex As ObjectDisposedException
            Catch ex As Exception
                Console.Error.WriteLine("TDS connection: " & ex.ToString())
            Finally
                Try
                    If _session IsNot Nothing Then _session.Close()
                Catch
                End Try
                _client.Close()
            End Try
        End Sub

        ' ------------------------------------------------------------ PRELOGIN, TLS, LOGIN7

        Private Sub HandlePrelogin(msg As Byte())
            Dim clientEncrypt As Integer = 2 ' ENCRYPT_NOT_SUP unless the client says otherwise
            Dim p = 0
            While p < msg.Length AndAlso msg(p) <> &HFF
                Dim token = msg(p)
                Dim offset = (CInt(msg(p + 1)) << 8) Or msg(p + 2)
                Dim length = (CInt(msg(p + 3)) << 8) Or msg(p + 4)
                If token = 1 AndAlso length >= 1 AndAlso offset < msg.Length Then clientEncrypt = msg(offset) And &HF
                p += 5
            End While
            ' Client OFF or NOT_SUP: no encryption at all. Client ON or REQ: encrypt everything.
            Dim serverEncrypt As Byte = If(clientEncrypt = 1 OrElse clientEncrypt = 3, CByte(1), CByte(2))
            Dim options As New List(Of KeyValuePair(Of Byte, Byte()))
            options.Add(New KeyValuePair(Of Byte, Byte())(0, New Byte() {16, 0, &HF, &HA0, 0, 0})) ' VERSION 16.0.4000
            options.Add(New KeyValuePair(Of Byte, Byte())(1, New Byte() {serverEncrypt}))         ' ENCRYPTION
            options.Add(New KeyValuePair(Of Byte, Byte())(2, New Byte() {0}))                     ' INSTOPT
            options.Add(New KeyValuePair(Of Byte, Byte())(4, New Byte() {0}))                     ' MARS off
            Dim headerLen = options.Count * 5 + 1
            Dim w As New TdsWriter()
            Dim dataOffset = headerLen
            For Each o In options
                w.U8(o.Key)
                w.U8((dataOffset >> 8) And &HFF) : w.U8(dataOffset And &HFF)
                w.U8((o.Value.Length >> 8) And &HFF) : w.U8(o.Value.Length And &HFF)
                dataOffset += o.Value.Length
            Next
            w.U8(&HFF)
            For Each o In options
                w.Bytes(o.Value)
            Next
            _io.WriteMessage(&H4, w.ToArray())
            If serverEncrypt = 1 Then StartTls()
        End Sub

        ''' <summary>TLS handshake inside PRELOGIN packets, then everything goes through TLS (MS-TDS 3.3.5.2-3.3.5.3).</summary>
        Private Sub StartTls()
            Dim carrier As New TdsTlsCarrierStream(_client.GetStream())
            Dim ssl As New SslStream(carrier, False)
            ssl.AuthenticateAsServer(_server.Certificate, False, SslProtocols.None, False)
            carrier.Wrapping = False
            _io.Stream = ssl
        End Sub

        Private Sub HandleLogin(msg As Byte())
            Dim packetSize = BitConverter.ToInt32(msg, 8)
            Dim dbOffset = BitConverter.ToUInt16(msg, 68)
            Dim dbLength = BitConverter.ToUInt16(msg, 70)
            Dim database = ""
            If dbLength > 0 AndAlso dbOffset + dbLength * 2 <= msg.Length Then database = Encoding.Unicode.GetString(msg, dbOffset, dbLength * 2)
            If database = "" Then database = "master"
            If packetSize < 512 OrElse packetSize > 32767 Then packetSize = If(packetSize = 0, 4096, Math.Max(512, Math.Min(32767, packetSize)))

            Dim w As New TdsWriter()
            Try
                _session = _engine.OpenSession(database)
            Catch ex As Exception
                Console.Error.WriteLine("TDS login: " & ex.Message)
                WriteMessageToken(w, &HAA, 4060, 1, 11, "Cannot open database """ & database & """ requested by the login. The login failed.", "", 1)
                WriteDone(w, TokDone, DoneError, 0, 0)
                _io.WriteMessage(&H4, w.ToArray())
                Return
            End Try
            _loginDatabase = database
            _database = database
            WriteEnvChange(w, 1, database, "master")
            WriteMessageToken(w, &HAB, 5701, 2, 0, "Changed database context to '" & database & "'.", "", 1)
            ' SQL collation
            Dim start = w.Position
            w.U8(&HE3) : w.U16(0) : w.U8(7) : w.U8(5) : w.Bytes(Collation) : w.U8(0)
            w.PatchU16(start + 1, w.Position - start - 3)
            WriteEnvChange(w, 2, "us_english", "")
            WriteMessageToken(w, &HAB, 5703, 1, 0, "Changed language setting to us_english.", "", 1)
            ' LOGINACK
            start = w.Position
            w.U8(&HAD) : w.U16(0)
            w.U8(1)
            w.Bytes(New Byte() {&H74, 0, 0, &H4})
            w.BVarChar("Microsoft SQL Server")
            w.Bytes(New Byte() {16, 0, &HF, &HA0})
            w.PatchU16(start + 1, w.Position - start - 3)
            WriteEnvChange(w, 4, packetSize.ToString(), "4096")
            WriteDone(w, TokDone, 0, 0, 0)
            _io.WriteMessage(&H4, w.ToArray())
            _io.PacketSize = packetSize
        End Sub

        ' ------------------------------------------------------------ requests

        ''' <summary>The token stream of one answer, holding back the last DONE so that it can be marked DONE_MORE
        ''' when more tokens follow.</summary>
        Private Class Answer
            Public ReadOnly W As New TdsWriter()
            Private _pending As Boolean
            Private _tok As Byte
            Private _status As Integer
            Private _cmd As Integer
            Private _count As Long

            Public Sub BeforeToken()
                If _pending Then
                    WriteDone(W, _tok, _status Or DoneMore, _cmd, _count)
                    _pending = False
                End If
            End Sub

            Public Sub Done(tok As Byte, status As Integer, cmd As Integer, count As Long)
                BeforeToken()
                _pending = True
                _tok = tok : _status = status : _cmd = cmd : _count = count
            End Sub

            Public Function Finish() As Byte()
                If _pending Then
                    WriteDone(W, _tok, _status, _cmd, _count)
                    _pending = False
                Else
                    WriteDone(W, TokDone, 0, 0, 0)
                End If
                Return W.ToArray()
            End Function
        End Class

        Private Sub HandleRequest(status As Byte, body As Action(Of Answer))
            Dim resp As New Answer()
            If (status And &H18) <> 0 Then ResetSession((status And &H10) = 0)
            Dim wasInTx = _session IsNot Nothing AndAlso _session.InTransaction
            _txReported = False
            Try
                If _session Is Nothing Then Throw New InvalidOperationException("not logged in")
                body(resp)
            Catch ex As Exception
                Console.Error.WriteLine("TDS request: " & ex.ToString())
                resp = New Answer() ' drop what was half written
                WriteError(resp, TokDone, New SqlServerError With {.Number = 50000, .Severity = 16, .State = 1, .Message = ex.Message})
            End Try
            If _session IsNot Nothing Then
                ' Database or transaction changed by the statements themselves (USE, BEGIN TRAN, COMMIT, ...)
                Dim db = _session.Database
                If db IsNot Nothing AndAlso Not String.Equals(db, _database, StringComparison.OrdinalIgnoreCase) Then
                    resp.BeforeToken()
                    WriteEnvChange(resp.W, 1, db, _database)
                    _database = db
                End If
                Dim nowInTx = _session.InTransaction
                If _txReported Then
                ElseIf nowInTx AndAlso Not wasInTx Then
                    resp.BeforeToken()
                    BeginDescriptor(resp.W)
                ElseIf wasInTx AndAlso Not nowInTx Then
                    resp.BeforeToken()
                    EndDescriptor(resp.W, 9)
                End If
            End If
            _io.WriteMessage(&H4, resp.Finish())
        End Sub

        ''' <summary>A pooled connection handed out again: back to the login database, open transaction rolled back.</summary>
        Private Sub ResetSession(rollback As Boolean)
            If _session Is Nothing Then Return
            Try
                If rollback AndAlso _session.InTransaction Then _session.RollbackTransaction()
                If Not String.Equals(_session.Database, _loginDatabase, StringComparison.OrdinalIgnoreCase) Then _session.Database = _loginDatabase
                _database = _loginDatabase
                If Not _session.InTransaction Then _txDescriptor = 0
            Catch ex As Exception
                Console.Error.WriteLine("TDS reset: " & ex.Message)
            End Try
        End Sub

        Private Sub SqlBatch(msg As Byte(), resp As Answer)
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim text = Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos)
            Dim outcome = _session.ExecuteBatch(text, New List(Of SqlParam)())
            WriteOutcome(resp, outcome, TokDone)
        End Sub

        Private Sub Rpc(msg As Byte(), resp As Answer)
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Do
                Dim nameLen = r.U16()
                Dim name As String
                If nameLen = &HFFFF Then
                    Dim procId = r.U16()
                    name = If(procId = 10, "sp_executesql", "#" & procId)
                Else
                    name = r.Ucs2(nameLen)
                End If
                r.U16() ' option flags
                Dim params As New List(Of SqlParam)
                Dim types As New List(Of ParamType)
                While Not r.AtEnd AndAlso r.Data(r.Pos) <> &H80 AndAlso r.Data(r.Pos) <> &HFF AndAlso r.Data(r.Pos) <> &HFE
                    Dim pname = r.BVarChar()
                    Dim pstatus = r.U8()
                    Dim pt = ReadTypeInfo(r)
                    Dim value = ReadValue(r, pt)
                    params.Add(New SqlParam With {.Name = pname, .SqlType = TdsTypes.TypeName(pt), .Length = TypeLength(pt),
                               .Precision = pt.Precision, .Scale = pt.Scale, .Value = value, .IsOutput = (pstatus And 1) <> 0})
                    types.Add(pt)
                End While
                RunRpc(name, params, types, resp)
                If r.AtEnd Then Exit Do
                r.U8() ' batch separator
                If r.AtEnd Then Exit Do
            Loop
        End Sub

        Private Sub RunRpc(name As String, params As List(Of SqlParam), types As List(Of ParamType), resp As Answer)
            Dim bare = name.Trim()
            Dim dot = bare.LastIndexOf("."c)
            Dim shortName = If(dot >= 0, bare.Substring(dot + 1), bare).Trim("["c, "]"c)
            Dim outcome As BatchOutcome
            Dim isExecuteSql = shortName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)
            Dim firstUserParam = 0
            If isExecuteSql Then
                Dim stmt = If(params.Count > 0 AndAlso Not TypeOf params(0).Value Is DBNull, CStr(params(0).Value), "")
                firstUserParam = Math.Min(2, params.Count)
                outcome = _session.ExecuteBatch(stmt, params.GetRange(firstUserParam, params.Count - firstUserParam))
            Else
                outcome = _session.ExecuteProcedure(name, params)
            End If
            WriteOutcome(resp, outcome, TokDoneInProc, closeWithDone:=False)
            If Not isExecuteSql Then
                resp.BeforeToken()
                resp.W.U8(&H79)
                resp.W.I32(If(outcome.ReturnValue.HasValue, outcome.ReturnValue.Value, 0))
            End If
            For i = firstUserParam To params.Count - 1
                Dim p = params(i)
                If Not p.IsOutput Then Continue For
                Dim value = p.Value
                For Each o In outcome.OutputParams
                    If String.Equals(NormalName(o.Name), NormalName(p.Name), StringComparison.OrdinalIgnoreCase) Then value = o.Value
                Next
                resp.BeforeToken()
                Dim w = resp.W
                Dim start = w.Position
                w.U8(&HAC)
                w.U16(i)
                w.BVarChar(p.Name)
                w.U8(1)
                w.I32(0)
                w.U16(1)
                Dim col As New SqlColumn With {.Name = p.Name, .SqlType = p.SqlType, .Length = p.Length, .Precision = p.Precision, .Scale = p.Scale}
                If col.SqlType = "decimal" OrElse col.SqlType = "numeric" Then
                    If col.Precision = 0 Then col.Precision = 18
                End If
                WriteTypeInfo(w, col)
                WriteValue(w, col, Kind(col), value)
            Next
            resp.Done(TokDoneProc, If(outcome.Errors.Count > 0, DoneError, 0), 0, 0)
        End Sub

        Private Shared Function NormalName(n As String) As String
            If n Is Nothing Then Return ""
            Return n.TrimStart("@"c)
        End Function

        ''' <summary>Results one after the other, then errors and messages.</summary>
        Private Sub WriteOutcome(resp As Answer, outcome As BatchOutcome, doneTok As Byte, Optional closeWithDone As Boolean = True)
            For Each res In outcome.Results
                If res.ResultSet IsNot Nothing Then
                    WriteResultSet(resp, res.ResultSet)
                    resp.Done(doneTok, DoneCount, CmdSelect, res.ResultSet.Rows.Count)
                ElseIf res.RowCount >= 0 Then
                    resp.Done(doneTok, DoneCount, 0, res.RowCount)
                Else
                    resp.Done(doneTok, 0, 0, 0)
                End If
            Next
            For Each e In outcome.Errors
                WriteError(resp, doneTok, e)
            Next
        End Sub

        Private Sub WriteError(resp As Answer, doneTok As Byte, e As SqlServerError)
            resp.BeforeToken()
            Dim isInfo = e.Severity <= 10
            WriteMessageToken(resp.W, If(isInfo, CByte(&HAB), CByte(&HAA)), e.Number, e.State, e.Severity, e.Message, e.ProcName, e.LineNumber)
            If Not isInfo Then resp.Done(doneTok, DoneError, 0, 0)
        End Sub

        Private Sub WriteResultSet(resp As Answer, rs As SqlResultSet)
            resp.BeforeToken()
            Dim w = resp.W
            Dim kinds(rs.Columns.Count - 1) As String
            Dim fixedLen(rs.Columns.Count - 1) As Boolean
            w.U8(&H81)
            w.U16(rs.Columns.Count)
            Dim cols(rs.Columns.Count - 1) As SqlColumn
            For i = 0 To rs.Columns.Count - 1
                Dim c = rs.Columns(i)
                kinds(i) = Kind(c)
                If kinds(i) = "decimal" Then c = FitDecimal(c, rs.Rows, i)
                cols(i) = c
                fixedLen(i) = IsFixed(c, kinds(i), rs.Rows, i)
                w.I32(0) ' user type
                Dim flags = &H4 ' updatable
                ' an INTN-like type must be flagged nullable for SqlClient; fixed types are NOT NULL
                If c.Nullable OrElse (HasFixedType(kinds(i)) AndAlso Not fixedLen(i)) Then flags = flags Or &H1
                If c.IsIdentity Then flags = flags Or &H10
                w.U16(flags)
                WriteTypeInfo(w, c, fixedLen(i))
                w.BVarChar(If(c.Name, ""))
            Next
            For Each row In rs.Rows
                w.U8(&HD1)
                For i = 0 To rs.Columns.Count - 1
                    Dim v As Object = If(row IsNot Nothing AndAlso i < row.Length, row(i), DBNull.Value)
                    WriteValue(w, cols(i), kinds(i), v, fixedLen(i))
                Next
            Next
        End Sub

        ' ------------------------------------------------------------ transaction manager (MS-TDS 2.2.6.9)

        Private Sub TransactionManager(msg As Byte(), resp As Answer)
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim requestType = r.U16()
            Select Case requestType
                Case 5 ' TM_BEGIN_XACT
                    If Not r.AtEnd Then r.U8() ' isolation level
                    _txName = If(r.AtEnd, "", r.BVarChar())
                    If _session.InTransaction Then
                        ' nested BEGIN: SQL Server counts it; one level is what SqlTransaction uses
                    Else
                        _session.BeginTransaction()
                    End If
                Case 7, 8 ' TM_COMMIT_XACT, TM_ROLLBACK_XACT
                    Dim txName = If(r.AtEnd, "", r.BVarChar())
                    Dim flags = If(r.AtEnd, 0, r.U8())
                    If requestType = 8 AndAlso txName <> "" AndAlso Not String.Equals(txName, _txName, StringComparison.OrdinalIgnoreCase) AndAlso _session.InTransaction Then
                        ' rollback to a save point: not kept by the engine; the transaction goes on
                        Return
                    End If
                    If Not _session.InTransaction Then
                        If requestType = 7 Then
                            WriteError(resp, TokDone, New SqlServerError With {.Number = 3902, .State = 1, .Severity = 16, .Message = "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION."})
                        Else
                            WriteError(resp, TokDone, New SqlServerError With {.Number = 3903, .State = 1, .Severity = 16, .Message = "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION."})
                        End If
                        Return
                    End If
                    If requestType = 7 Then
                        _session.CommitTransaction()
                        resp.BeforeToken()
                        EndDescriptor(resp.W, 9)
                    Else
                        _session.RollbackTransaction()
                        resp.BeforeToken()
                        EndDescriptor(resp.W, 10)
                    End If
                    _txReported = True
                    If (flags And 1) <> 0 Then
                        _session.BeginTransaction()
                        BeginDescriptor(resp.W)
                    End If
                Case 9 ' TM_SAVE_XACT: save points are not kept
                Case Else
                    WriteError(resp, TokDone, New SqlServerError With {.Number = 8501, .State = 1, .Severity = 16, .Message = "Distributed transactions are not supported."})
            End Select
        End Sub

        Private Sub BeginDescriptor(w As TdsWriter)
            _nextDescriptor += 1
            _txDescriptor = (CLng(_io.Spid) << 32) Or _nextDescriptor
            Dim start = w.Position
            w.U8(&HE3) : w.U16(0) : w.U8(8)
            w.U8(8) : w.I64(_txDescriptor)
            w.U8(0)
            w.PatchU16(start + 1, w.Position - start - 3)
        End Sub

        Private Sub EndDescriptor(w As TdsWriter, envType As Integer)
            Dim start = w.Position
            w.U8(&HE3) : w.U16(0) : w.U8(envType)
            w.U8(0)
            w.U8(8) : w.I64(_txDescriptor)
            w.PatchU16(start + 1, w.Position - start - 3)
            _txDescriptor = 0
        End Sub

        ' ------------------------------------------------------------ tokens

        Private Shared Sub WriteDone(w As TdsWriter, tok As Byte, status As Integer, cmd As Integer, count As Long)
            w.U8(tok)
            w.U16(status)
            w.U16(cmd)
            w.I64(count)
        End Sub

        Private Shared Sub WriteEnvChange(w As TdsWriter, type As Integer, newValue As String, oldValue As String)
            Dim start = w.Position
            w.U8(&HE3) : w.U16(0) : w.U8(type)
            w.BVarChar(newValue)
            w.BVarChar(oldValue)
            w.PatchU16(start + 1, w.Position - start - 3)
        End Sub

        ''' <summary>ERROR (0xAA) or INFO (0xAB).</summary>
        Private Shared Sub WriteMessageToken(w As TdsWriter, tok As Byte, number As Integer, state As Integer, severity As Integer, message As String, procName As String, line As Integer)
            Dim start = w.Position
            w.U8(tok) : w.U16(0)
            w.I32(number)
            w.U8(state)
            w.U8(severity)
            w.UsVarChar(If(message, ""))
            w.BVarChar(Environment.MachineName)
            w.BVarChar(If(procName, ""))
            w.I32(line)
            w.PatchU16(start + 1, w.Position - start - 3)
        End Sub

    End Class

End Namespace
