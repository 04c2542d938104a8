' Part of the stand-in for Microsoft SQL Server: the T-SQL engine (databases as SQLite files, sessions, catalog).
Imports System.Collections.Generic
Imports System.IO
Imports System.Linq
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServerStandIn

    Public Class SqlEngine
        Implements ISqlEngine

        Private ReadOnly _folder As String

        Public Sub New(dataFolder As String)
            _folder = dataFolder
            Directory.CreateDirectory(dataFolder)
        End Sub

        Friend Function DbPath(database As String) As String
            Dim n = If(database, "").Trim().Trim("["c, "]"c)
            If n = "" Then n = "master"
            For Each c In Path.GetInvalidFileNameChars()
                n = n.Replace(c, "_"c)
            Next
            ' database names are case-insensitive, as on SQL Server
            For Each f In Directory.GetFiles(_folder, "*.db")
                If String.Equals(Path.GetFileNameWithoutExtension(f), n, StringComparison.OrdinalIgnoreCase) Then Return f
            Next
            Return Path.Combine(_folder, n & ".db")
        End Function

        Public Function OpenSession(database As String) As ISqlSession Implements ISqlEngine.OpenSession
            Return New SqlSession(Me, database)
        End Function

        ''' <summary>Runs a .sql file, batch by batch (split on lines holding only GO); errors go to stderr.</summary>
        Public Sub RunScript(database As String, path As String)
            Dim s = New SqlSession(Me, database)
            Try
                Dim text = File.ReadAllText(path)
                Dim batches = Regex.Split(text, "^[ \t]*GO[ \t]*(?:--.*)?\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
                For Each b In batches
                    If b.Trim() = "" Then Continue For
                    Dim o = s.ExecuteBatch(b, New List(Of SqlParam))
                    For Each e In o.Errors
                        Console.Error.WriteLine("Msg " & e.Number & ", Level " & e.Severity & ": " & e.Message & "  [" & System.IO.Path.GetFileName(path) & ": " & FirstLine(b) & "]")
                    Next
                Next
            Finally
                s.Close()
            End Try
        End Sub

        Private Shared Function FirstLine(b As String) As String
            Dim t = b.Trim()
            Dim i = t.IndexOf(ControlChars.Lf)
            If i > 0 Then t = t.Substring(0, i).Trim()
            If t.Length > 80 Then t = t.Substring(0, 80)
            Return t
        End Function
    End Class

    Friend Class ColumnInfo
        Public Name As String
        Public Type As TType
        Public Identity As Boolean
        Public NotNull As Boolean
        Public DefaultSql As String
        Public Pk As Boolean
    End Class

    Friend Class TableInfo
        Public Name As String
        Public SqlName As String
        Public Columns As New List(Of ColumnInfo)
        Public IsView As Boolean
        Public IsTemp As Boolean
        Public Seed As Long = 1

        Public Function Col(n As String) As ColumnInfo
            For Each c In Columns
                If String.Equals(c.Name, n, StringComparison.OrdinalIgnoreCase) Then Return c
            Next
            Return Nothing
        End Function

        Public ReadOnly Property IdentityColumn As ColumnInfo
            Get
                Return Columns.FirstOrDefault(Function(c) c.Identity)
            End Get
        End Property
    End Class

    ''' <summary>One client connection: its own SQLite connection on the current database.</summary>
    Friend Class SqlSession
        Implements ISqlSession

        Friend ReadOnly Engine As SqlEngine
        Friend Conn As SqliteConnection
        Friend Tx As SqliteTransaction
        Friend TranCount As Integer
        Private _db As String
        Friend Catalog As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
        Friend TempCatalog As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
        Private _catalogKey As String = ""
        Friend LastIdentity As Object = DBNull.Value
        Friend IdentityInsert As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Friend NoCount As Boolean
        Friend TempCounter As Integer
        Friend Shared ReadOnly ParseCache As New System.Collections.Concurrent.ConcurrentDictionary(Of String, TSqlFragment)

        Public Sub New(engine As SqlEngine, database As String)
            Me.Engine = engine
            OpenDb(database)
        End Sub

        Private Sub OpenDb(database As String)
            If Conn IsNot Nothing Then
                Try
                    If Tx IsNot Nothing Then Tx.Rollback()
                Catch
                End Try
                Tx = Nothing : TranCount = 0
                Conn.Dispose()
            End If
            _db = If(String.IsNullOrWhiteSpace(database), "master", database.Trim().Trim("["c, "]"c))
            Conn = New SqliteConnection("Data Source=" & Engine.DbPath(_db) & ";Pooling=False;Default Timeout=30")
            Conn.Open()
            Functions.Register(Conn, Me)
            ExecRaw("PRAGMA busy_timeout=30000")
            Try
                ExecRaw("PRAGMA journal_mode=WAL")
            Catch
            End Try
            ExecRaw("CREATE TABLE IF NOT EXISTS __columns (tbl TEXT COLLATE NOCASE, ord INTEGER, col TEXT, sqltype TEXT, length INTEGER, prec INTEGER, scale INTEGER, isidentity INTEGER, nonull INTEGER, dflt TEXT, pk INTEGER, kind TEXT)")
            ExecRaw("CREATE TABLE IF NOT EXISTS __procs (name TEXT COLLATE NOCASE PRIMARY KEY, kind TEXT, body TEXT)")
            Catalog.Clear() : TempCatalog.Clear() : _catalogKey = ""
            IdentityInsert.Clear()
        End Sub

        Public Property Database As String Implements ISqlSession.Database
            Get
                Return _db
            End Get
            Set(value As String)
                Dim v = If(value, "").Trim().Trim("["c, "]"c)
                If Not String.Equals(v, _db, StringComparison.OrdinalIgnoreCase) Then OpenDb(v)
            End Set
        End Property

        Friend Function Cmd(sql As String) As SqliteCommand
            ' As on SQL Server, a transaction takes no lock before its first write: SQLite's write lock
            ' (BEGIN IMMEDIATE) is taken then, and reads before it see the latest committed data.
            If TranCount > 0 AndAlso Tx Is Nothing AndAlso Not Regex.IsMatch(sql, "^\s*(SELECT\b|PRAGMA\s+\w+\s*(\(|$))", RegexOptions.IgnoreCase) Then Tx = Conn.BeginTransaction(False)
            Dim c = Conn.CreateCommand()
            c.CommandText = sql
            c.Transaction = Tx
            c.CommandTimeout = 30
            Return c
        End Function

        Friend Sub ExecRaw(sql As String)
            Using c = Cmd(sql)
                c.ExecuteNonQuery()
            End Using
        End Sub

        Friend Function ScalarRaw(sql As String) As Object
            Using c = Cmd(sql)
                Return c.ExecuteScalar()
            End Using
        End Function

        ' ---------------- catalog ----------------

        Friend Sub RefreshCatalog()
            Dim key = Convert.ToString(ScalarRaw("PRAGMA schema_version")) & "/" & Convert.ToString(ScalarRaw("PRAGMA user_version"))
            If key = _catalogKey Then Return
            Catalog.Clear()
            Using c = Cmd("SELECT tbl, col, sqltype, length, prec, scale, isidentity, nonull, dflt, pk, kind FROM __columns ORDER BY tbl, ord")
                Using r = c.ExecuteReader()
                    While r.Read()
                        Dim tn = r.GetString(0)
                        Dim ti As TableInfo = Nothing
                        If Not Catalog.TryGetValue(tn, ti) Then
                            ti = New TableInfo With {.Name = tn, .SqlName = tn, .IsView = (Not r.IsDBNull(10) AndAlso r.GetString(10) = "V")}
                            Catalog(tn) = ti
                        End If
                        ti.Columns.Add(New ColumnInfo With {
                            .Name = r.GetString(1),
                            .Type = New TType(r.GetString(2), CInt(r.GetInt64(3)), CInt(r.GetInt64(4)), CInt(r.GetInt64(5))),
                            .Identity = r.GetInt64(6) <> 0, .NotNull = r.GetInt64(7) <> 0,
                            .DefaultSql = If(r.IsDBNull(8), Nothing, r.GetString(8)), .Pk = r.GetInt64(9) <> 0})
                    End While
                End Using
            End Using
            _catalogKey = key
        End Sub

        Friend Sub SaveCatalog(ti As TableInfo)
            If ti.IsTemp Then
                TempCatalog(ti.Name) = ti
                Return
            End If
            Using c = Cmd("DELETE FROM __columns WHERE tbl = @t")
                c.Parameters.AddWithValue("@t", ti.Name)
                c.ExecuteNonQuery()
            End Using
            Catalog(ti.Name) = ti
            Dim i = 0
            For Each col In ti.Columns
                Using c = Cmd("INSERT INTO __columns (tbl, ord, col, sqltype, length, prec, scale, isidentity, nonull, dflt, pk, kind) VALUES (@t,@o,@c,@ty,@l,@p,@s,@i,@n,@d,@pk,@k)")
                    c.Parameters.AddWithValue("@t", ti.Name)
                    c.Parameters.AddWithValue("@o", i)
                    c.Parameters.AddWithValue("@c", col.Name)
                    c.Parameters.AddWithValue("@ty", col.Type.Name)
                    c.Parameters.AddWithValue("@l", col.Type.Length)
                    c.Parameters.AddWithValue("@p", CInt(col.Type.Precision))
                    c.Parameters.AddWithValue("@s", CInt(col.Type.Scale))
                    c.Parameters.AddWithValue("@i", If(col.Identity, 1, 0))
                    c.Parameters.AddWithValue("@n", If(col.NotNull, 1, 0))
                    c.Parameters.AddWithValue("@d", If(col.DefaultSql, CObj(DBNull.Value)))
                    c.Parameters.AddWithValue("@pk", If(col.Pk, 1, 0))
                    c.Parameters.AddWithValue("@k", If(ti.IsView, "V", "U"))
                    c.ExecuteNonQuery()
                End Using
                i += 1
            Next
            BumpVersion()
        End Sub

        Friend Sub DropCatalog(name As String)
            If TempCatalog.Remove(name) Then Return
            Catalog.Remove(name)
            Using c = Cmd("DELETE FROM __columns WHERE tbl = @t")
                c.Parameters.AddWithValue("@t", name)
                c.ExecuteNonQuery()
            End Using
            BumpVersion()
        End Sub

        Private Sub BumpVersion()
            Dim v = Convert.ToInt64(ScalarRaw("PRAGMA user_version"))
            ExecRaw("PRAGMA user_version = " & (v + 1).ToString())
            _catalogKey = ""
        End Sub

        ''' <summary>The table (or view) a T-SQL name means, or Nothing.</summary>
        Friend Function FindTable(name As String) As TableInfo
            If name Is Nothing Then Return Nothing
            Dim ti As TableInfo = Nothing
            If TempCatalog.TryGetValue(name, ti) Then Return ti
            If Catalog.TryGetValue(name, ti) Then Return ti
            Return Nothing
        End Function

        Friend Function SqliteObjectExists(name As String) As Boolean
            Using c = Cmd("SELECT count(*) FROM sqlite_master WHERE name = @n COLLATE NOCASE")
                c.Parameters.AddWithValue("@n", name)
                If Convert.ToInt64(c.ExecuteScalar()) > 0 Then Return True
            End Using
            Return False
        End Function

        Friend Function ProcBody(name As String, ByRef kind As String) As String
            Using c = Cmd("SELECT kind, body FROM __procs WHERE name = @n")
                c.Parameters.AddWithValue("@n", name)
                Using r = c.ExecuteReader()
                    If r.Read() Then
                        kind = r.GetString(0)
                        Return r.GetString(1)
                    End If
                End Using
            End Using
            Return Nothing
        End Function

        Friend Function ObjectExists(name As String) As Boolean
            If FindTableExact(name) IsNot Nothing Then Return True
            Dim k As String = Nothing
            If ProcBody(name, k) IsNot Nothing Then Return True
            Return SqliteObjectExists(name)
        End Function

        Friend Function FindTableExact(name As String) As TableInfo
            Dim ti As TableInfo = Nothing
            If TempCatalog.TryGetValue(name, ti) Then Return ti
            If Catalog.TryGetValue(name, ti) Then Return ti
            Return Nothing
        End Function

        ' ---------------- parsing ----------------

        Friend Shared Function Parse(sql As String) As TSqlScript
            Dim cached As TSqlFragment = Nothing
            If ParseCache.TryGetValue(sql, cached) Then Return DirectCast(cached, TSqlScript)
            Dim parser As New TSql160Parser(True)
            Dim errs As IList(Of ParseError) = Nothing
            Dim f As TSqlFragment
            Using rd As New StringReader(sql)
                f = parser.Parse(rd, errs)
            End Using
            If errs IsNot Nothing AndAlso errs.Count > 0 Then
                Dim e = errs(0)
                Dim msg = e.Message
                Dim m = Regex.Match(msg, "Incorrect syntax near (.*)\.$")
                If m.Success Then
                    Dim near = m.Groups(1).Value.Trim()
                    If Not near.StartsWith("'") Then near = "'" & near & "'"
                    msg = "Incorrect syntax near " & near & "."
                End If
                Throw New SqlErrorException(102, msg) With {.Line = e.Line}
            End If
            Dim script = DirectCast(f, TSqlScript)
            If ParseCache.Count > 2000 Then ParseCache.Clear()
            ParseCache(sql) = script
            Return script
        End Function

        ' ---------------- ISqlSession ----------------

        Public Function ExecuteBatch(sql As String, parameters As IList(Of SqlParam)) As BatchOutcome Implements ISqlSession.ExecuteBatch
            Dim outcome As New BatchOutcome
            Dim ctx As New ExecContext(Me, outcome)
            Try
                RefreshCatalog()
                If parameters IsNot Nothing Then
                    For Each p In parameters
                        Dim t = ParamType(p)
                        ctx.Declare(p.Name, t, FromClientValue(p.Value, t))
                    Next
                End If
                Dim script = Parse(sql)
                If script.Batches.Count > 1 Then
                    Throw New SqlErrorException(102, "Incorrect syntax near 'GO'.")
                End If
                For Each b In script.Batches
                    Interpreter.RunList(b.Statements, ctx)
                Next
                If parameters IsNot Nothing Then
                    For Each p In parameters
                        If p.IsOutput Then outcome.OutputParams.Add(OutParam(p, ctx))
                    Next
                End If
            Catch ex As Exception
                outcome.Errors.Add(ToError(ex, ctx))
            Finally
                ctx.Cleanup()
            End Try
            Return outcome
        End Function

        Public Function ExecuteProcedure(name As String, parameters As IList(Of SqlParam)) As BatchOutcome Implements ISqlSession.ExecuteProcedure
            Dim pn = CleanName(name)
            If String.Equals(pn, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Dim ps = If(parameters, New List(Of SqlParam))
                If ps.Count = 0 Then
                    Return New BatchOutcome With {.Errors = New List(Of SqlServerError) From {New SqlServerError With {.Number = 201, .Message = "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied."}}}
                End If
                Dim sqlText = Convert.ToString(ps(0).Value)
                Dim rest As New List(Of SqlParam)
                For i = 2 To ps.Count - 1
                    rest.Add(ps(i))
                Next
                Return ExecuteBatch(sqlText, rest)
            End If
            Dim outcome As New BatchOutcome
            Dim ctx As New ExecContext(Me, outcome)
            Try
                RefreshCatalog()
                Dim args As New List(Of ProcArg)
                For Each p In If(parameters, New List(Of SqlParam))
                    Dim t = ParamType(p)
                    args.Add(New ProcArg With {.Name = p.Name, .Value = FromClientValue(p.Value, t), .Type = t, .IsOutput = p.IsOutput})
                Next
                outcome.ReturnValue = Interpreter.RunProcedure(pn, args, ctx)
                For Each a In args
                    If a.IsOutput Then
                        Dim sp = parameters.First(Function(x) x.Name = a.Name)
                        outcome.OutputParams.Add(New SqlParam With {.Name = sp.Name, .SqlType = sp.SqlType, .Length = sp.Length, .Precision = sp.Precision, .Scale = sp.Scale, .IsOutput = True, .Value = ToClient(a.Value, a.Type)})
                    End If
                Next
            Catch ex As Exception
                outcome.Errors.Add(ToError(ex, ctx))
                If outcome.ReturnValue Is Nothing Then outcome.ReturnValue = -6
            Finally
                ctx.Cleanup()
            End Try
            Return outcome
        End Function

        Private Function OutParam(p As SqlParam, ctx As ExecContext) As SqlParam
            Dim v = ctx.GetVar(p.Name)
            Return New SqlParam With {.Name = p.Name, .SqlType = p.SqlType, .Length = p.Length, .Precision = p.Precision, .Scale = p.Scale, .IsOutput = True,
                .Value = If(v Is Nothing, DBNull.Value, ToClient(v.Value, v.Type))}
        End Function

        Friend Shared Function CleanName(n As String) As String
            Dim parts = n.Split("."c)
            Return parts(parts.Length - 1).Trim().Trim("["c, "]"c, """"c)
        End Function

        Friend Shared Function ParamType(p As SqlParam) As TType
            Dim n = If(p.SqlType, "nvarchar").ToLowerInvariant()
            Return New TType(n, p.Length, If(p.Precision = 0, 18, p.Precision), p.Scale)
        End Function

        Friend Shared Function FromClientValue(v As Object, t As TType) As Object
            Dim s = FromClient(v, t)
            If s Is DBNull.Value Then Return s
            Try
                Return ConvertTo(s, t)
            Catch
                Return s
            End Try
        End Function

        Friend Function ToError(ex As Exception, ctx As ExecContext) As SqlServerError
            Dim e As New SqlServerError With {.ProcName = If(ctx?.ProcName, "")}
            If TypeOf ex Is SqlErrorException Then
                Dim se = DirectCast(ex, SqlErrorException)
                e.Number = se.Number : e.Message = se.Message : e.LineNumber = Math.Max(1, se.Line)
                If se.Number = 0 Then e.Severity = 10
                Return e
            End If
            Dim msg = ex.Message
            Dim m = Regex.Match(msg, "§(\d+)§(.*?)§", RegexOptions.Singleline)
            If m.Success Then
                e.Number = CInt(m.Groups(1).Value) : e.Message = m.Groups(2).Value
                Return e
            End If
            If TypeOf ex Is SqliteException Then
                Dim sm = msg
                Dim mm = Regex.Match(sm, "SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
                If mm.Success Then sm = mm.Groups(1).Value
                m = Regex.Match(sm, "no such table: (?:\w+\.)?(.+)$")
                If m.Success Then e.Number = 208 : e.Message = "Invalid object name '" & m.Groups(1).Value & "'." : Return e
                m = Regex.Match(sm, "no such column: (?:.*\.)?(.+)$")
                If m.Success Then e.Number = 207 : e.Message = "Invalid column name '" & m.Groups(1).Value.Trim(""""c) & "'." : Return e
                m = Regex.Match(sm, "UNIQUE constraint failed: (\w+)\.")
                If m.Success Then
                    e.Number = 2627
                    e.Message = "Violation of PRIMARY KEY constraint 'PK_" & m.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'."
                    Return e
                End If
                m = Regex.Match(sm, "NOT NULL constraint failed: (\w+)\.(\w+)")
                If m.Success Then
                    e.Number = 515
                    e.Message = "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & _db & ".dbo." & m.Groups(1).Value & "'; column does not allow nulls. INSERT fails."
                    Return e
                End If
                m = Regex.Match(sm, "near ""(.*?)"": syntax error")
                If m.Success Then e.Number = 102 : e.Message = "Incorrect syntax near '" & m.Groups(1).Value & "'." : Return e
                m = Regex.Match(sm, "table (\S+) has (\d+) columns but (\d+) values were supplied")
                If m.Success Then e.Number = 213 : e.Message = "Column name or number of supplied values does not match table definition." : Return e
                m = Regex.Match(sm, "(\d+) values for (\d+) columns")
                If m.Success Then e.Number = 109 : e.Message = "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement." : Return e
                m = Regex.Match(sm, "ambiguous column name: (?:.*\.)?(.+)$")
                If m.Success Then e.Number = 209 : e.Message = "Ambiguous column name '" & m.Groups(1).Value & "'." : Return e
                e.Number = 50000 : e.Message = sm
                Return e
            End If
            e.Number = 50000 : e.Message = ex.Message
            Return e
        End Function

        Public Sub BeginTransaction() Implements ISqlSession.BeginTransaction
            TranCount += 1
        End Sub

        Public Sub CommitTransaction() Implements ISqlSession.CommitTransaction
            If TranCount = 0 Then Throw New SqlErrorException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
            TranCount -= 1
            If TranCount <= 0 Then
                If Tx IsNot Nothing Then Tx.Commit() : Tx.Dispose() : Tx = Nothing
                TranCount = 0
                _catalogKey = ""
            End If
        End Sub

        Public Sub RollbackTransaction() Implements ISqlSession.RollbackTransaction
            If TranCount = 0 Then Throw New SqlErrorException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
            If Tx IsNot Nothing Then Tx.Rollback() : Tx.Dispose() : Tx = Nothing
            TranCount = 0
            _catalogKey = ""
        End Sub

        Public ReadOnly Property InTransaction As Boolean Implements ISqlSession.InTransaction
            Get
                Return TranCount > 0
            End Get
        End Property

        Public Sub Close() Implements ISqlSession.Close
            Try
                If Tx IsNot Nothing Then Tx.Rollback()
            Catch
            End Try
            Tx = Nothing : TranCount = 0
            If Conn IsNot Nothing Then Conn.Dispose()
            Conn = Nothing
        End Sub
    End Class

End Namespace
