' Part of the stand-in for Microsoft SQL Server: runs T-SQL statements (DML, DDL and the procedural subset) on SQLite.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServerStandIn

    Friend Class Var
        Public Name As String
        Public Type As TType
        Public Value As Object = DBNull.Value
        Public Table As TableInfo
    End Class

    Friend Class ProcArg
        Public Name As String
        Public Value As Object = DBNull.Value
        Public Type As TType
        Public IsOutput As Boolean
    End Class

    ''' <summary>The state of one batch or one procedure call.</summary>
    Friend Class ExecContext
        Public ReadOnly S As SqlSession
        Public ReadOnly Outcome As BatchOutcome
        Public ReadOnly Vars As New Dictionary(Of String, Var)(StringComparer.OrdinalIgnoreCase)
        Public RowCount As Integer
        Public Returned, Breaking, Continuing As Boolean
        Public ReturnValue As Integer?
        Public ProcName As String = ""
        Public ReadOnly TempTables As New List(Of String)
        Public Depth As Integer
        Public ScalarReturn As TType
        Public ErrNumber As Integer
        Public ErrMessage As String = ""

        Public Sub New(s As SqlSession, outcome As BatchOutcome)
            Me.S = s
            Me.Outcome = outcome
        End Sub

        Public Function GetVar(name As String) As Var
            Dim v As Var = Nothing
            If Vars.TryGetValue(name.TrimStart("@"c), v) Then Return v
            Return Nothing
        End Function

        Public Sub [Declare](name As String, t As TType, value As Object)
            Vars(name.TrimStart("@"c)) = New Var With {.Name = name.TrimStart("@"c), .Type = t, .Value = If(value, DBNull.Value)}
        End Sub

        Public Function TableVar(name As String) As TableInfo
            Dim v = GetVar(name)
            If v Is Nothing OrElse v.Table Is Nothing Then Throw New SqlErrorException(1087, "Must declare the table variable """ & name & """.")
            Return v.Table
        End Function

        Public Sub Cleanup()
            For Each t In TempTables
                Try
                    S.ExecRaw("DROP TABLE IF EXISTS temp." & Renderer.Q(t))
                Catch
                End Try
            Next
            TempTables.Clear()
        End Sub
    End Class

    Friend Module Interpreter

        ' ---------------- running statements ----------------

        Public Sub RunList(list As IEnumerable(Of TSqlStatement), ctx As ExecContext)
            For Each st In list
                If ctx.Returned OrElse ctx.Breaking OrElse ctx.Continuing Then Exit For
                Try
                    Exec(st, ctx)
                Catch ex As SqlErrorException
                    If ex.Line <= 1 AndAlso st.StartLine > 0 Then ex.Line = st.StartLine
                    Throw
                End Try
            Next
        End Sub

        Private Function NewR(ctx As ExecContext) As Renderer
            Return New Renderer(ctx.S, ctx)
        End Function

        Public Sub Exec(st As TSqlStatement, ctx As ExecContext)
            Dim s = ctx.S
            Select Case True
                Case TypeOf st Is SelectStatement : ExecSelect(DirectCast(st, SelectStatement), ctx)
                Case TypeOf st Is InsertStatement : ExecInsert(DirectCast(st, InsertStatement), ctx)
                Case TypeOf st Is UpdateStatement : ExecUpdate(DirectCast(st, UpdateStatement), ctx)
                Case TypeOf st Is DeleteStatement : ExecDelete(DirectCast(st, DeleteStatement), ctx)
                Case TypeOf st Is BeginEndBlockStatement : RunList(DirectCast(st, BeginEndBlockStatement).StatementList.Statements, ctx)
                Case TypeOf st Is DeclareVariableStatement
                    For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                        Dim t = TType.FromRef(d.DataType)
                        Dim v As Object = DBNull.Value
                        If d.Value IsNot Nothing Then v = EvalTo(d.Value, t, ctx)
                        ctx.Declare(d.VariableName.Value, t, v)
                    Next
                Case TypeOf st Is DeclareTableVariableStatement
                    DeclareTableVar(DirectCast(st, DeclareTableVariableStatement).Body, ctx)
                Case TypeOf st Is SetVariableStatement
                    Dim sv = DirectCast(st, SetVariableStatement)
                    Dim v = ctx.GetVar(sv.Variable.Name)
                    If v Is Nothing Then Throw New SqlErrorException(137, "Must declare the scalar variable """ & sv.Variable.Name & """.")
                    Dim val = EvalTo(sv.Expression, v.Type, ctx)
                    v.Value = Compound(sv.AssignmentKind, v, val, ctx)
                Case TypeOf st Is IfStatement
                    Dim ifs = DirectCast(st, IfStatement)
                    If EvalPredicate(ifs.Predicate, ctx) Then
                        Exec(ifs.ThenStatement, ctx)
                    ElseIf ifs.ElseStatement IsNot Nothing Then
                        Exec(ifs.ElseStatement, ctx)
                    End If
                Case TypeOf st Is WhileStatement
                    Dim ws = DirectCast(st, WhileStatement)
                    Dim guard = 0
                    While EvalPredicate(ws.Predicate, ctx)
                        Exec(ws.Statement, ctx)
                        If ctx.Breaking Then ctx.Breaking = False : Exit While
                        ctx.Continuing = False
                        If ctx.Returned Then Exit While
                        guard += 1
                        If guard > 10000000 Then Exit While
                    End While
                Case TypeOf st Is BreakStatement : ctx.Breaking = True
                Case TypeOf st Is ContinueStatement : ctx.Continuing = True
                Case TypeOf st Is ReturnStatement
                    Dim rs = DirectCast(st, ReturnStatement)
                    If rs.Expression IsNot Nothing AndAlso ctx.ScalarReturn IsNot Nothing Then
                        ctx.Declare("__return", ctx.ScalarReturn, EvalTo(rs.Expression, ctx.ScalarReturn, ctx))
                    ElseIf rs.Expression IsNot Nothing Then
                        Dim v = Eval(rs.Expression, ctx)
                        If v IsNot DBNull.Value Then ctx.ReturnValue = CInt(Convert.ToInt64(ToNumber(v, "int")))
                    End If
                    ctx.Returned = True
                Case TypeOf st Is PrintStatement
                    ' PRINT sends an informational message; nothing the program reads.
                Case TypeOf st Is ExecuteStatement : ExecExecute(DirectCast(st, ExecuteStatement), ctx)
                Case TypeOf st Is BeginTransactionStatement : s.BeginTransaction()
                Case TypeOf st Is CommitTransactionStatement : s.CommitTransaction()
                Case TypeOf st Is RollbackTransactionStatement : s.RollbackTransaction()
                Case TypeOf st Is SaveTransactionStatement
                Case TypeOf st Is UseStatement
                    s.Database = DirectCast(st, UseStatement).DatabaseName.Value
                    s.RefreshCatalog()
                Case TypeOf st Is SetIdentityInsertStatement
                    Dim si = DirectCast(st, SetIdentityInsertStatement)
                    Dim ti = s.FindTable(si.Table.BaseIdentifier.Value)
                    If ti Is Nothing Then Throw New SqlErrorException(208, "Invalid object name '" & si.Table.BaseIdentifier.Value & "'.")
                    If si.IsOn Then s.IdentityInsert.Add(ti.Name) Else s.IdentityInsert.Remove(ti.Name)
                Case TypeOf st Is PredicateSetStatement
                    Dim ps = DirectCast(st, PredicateSetStatement)
                    If (ps.Options And SetOptions.NoCount) = SetOptions.NoCount Then s.NoCount = ps.IsOn
                Case TypeOf st Is TruncateTableStatement
                    Dim tt = DirectCast(st, TruncateTableStatement)
                    Dim ti = s.FindTable(tt.TableName.BaseIdentifier.Value)
                    If ti Is Nothing OrElse ti.IsView Then Throw New SqlErrorException(4701, "Cannot find the object """ & tt.TableName.BaseIdentifier.Value & """ because it does not exist or you do not have permissions.")
                    s.ExecRaw("DELETE FROM " & Renderer.Q(ti.SqlName))
                    Try
                        s.ExecRaw("DELETE FROM sqlite_sequence WHERE name = " & Renderer.Lit(ti.SqlName))
                    Catch
                    End Try
                Case TypeOf st Is CreateTableStatement : Ddl.CreateTable(DirectCast(st, CreateTableStatement), ctx)
                Case TypeOf st Is AlterTableAddTableElementStatement : Ddl.AlterAdd(DirectCast(st, AlterTableAddTableElementStatement), ctx)
                Case TypeOf st Is AlterTableAlterColumnStatement : Ddl.AlterColumn(DirectCast(st, AlterTableAlterColumnStatement), ctx)
                Case TypeOf st Is AlterTableDropTableElementStatement : Ddl.AlterDrop(DirectCast(st, AlterTableDropTableElementStatement), ctx)
                Case TypeOf st Is DropTableStatement : Ddl.DropObjects(DirectCast(st, DropTableStatement).Objects, DirectCast(st, DropTableStatement).IsIfExists, "table", ctx)
                Case TypeOf st Is DropViewStatement : Ddl.DropObjects(DirectCast(st, DropViewStatement).Objects, DirectCast(st, DropViewStatement).IsIfExists, "view", ctx)
                Case TypeOf st Is DropProcedureStatement : Ddl.DropObjects(DirectCast(st, DropProcedureStatement).Objects, DirectCast(st, DropProcedureStatement).IsIfExists, "procedure", ctx)
                Case TypeOf st Is DropFunctionStatement : Ddl.DropObjects(DirectCast(st, DropFunctionStatement).Objects, DirectCast(st, DropFunctionStatement).IsIfExists, "function", ctx)
                Case TypeOf st Is ViewStatementBody : Ddl.CreateView(DirectCast(st, ViewStatementBody), ctx)
                Case TypeOf st Is ProcedureStatementBody
                    Dim pb = DirectCast(st, ProcedureStatementBody)
                    Ddl.StoreRoutine(pb.ProcedureReference.Name.BaseIdentifier.Value, "P", st, ctx)
                Case TypeOf st Is FunctionStatementBody
                    Dim fb = DirectCast(st, FunctionStatementBody)
                    Dim kind = "FN"
                    If TypeOf fb.ReturnType Is TableValuedFunctionReturnType Then kind = "TF"
                    If TypeOf fb.ReturnType Is SelectFunctionReturnType Then kind = "IF"
                    Ddl.StoreRoutine(fb.Name.BaseIdentifier.Value, kind, st, ctx)
                Case TypeOf st Is CreateIndexStatement
                    Dim ci = DirectCast(st, CreateIndexStatement)
                    Dim ti = s.FindTable(ci.OnName.BaseIdentifier.Value)
                    If ti Is Nothing Then Throw New SqlErrorException(1088, "Cannot find the object """ & ci.OnName.BaseIdentifier.Value & """ because it does not exist or you do not have permissions.")
                    Dim cols = String.Join(", ", ci.Columns.Select(Function(c) Renderer.Q(c.Column.MultiPartIdentifier.Identifiers.Last().Value)))
                    s.ExecRaw("CREATE " & If(ci.Unique, "UNIQUE ", "") & "INDEX IF NOT EXISTS " & Renderer.Q(ti.SqlName & "_" & ci.Name.Value) & " ON " & Renderer.Q(ti.SqlName) & " (" & cols & ")")
                Case TypeOf st Is RaiseErrorStatement
                    Dim re = DirectCast(st, RaiseErrorStatement)
                    Dim msg = Convert.ToString(Eval(re.FirstParameter, ctx))
                    Dim sev = Convert.ToInt32(ToNumber(Eval(re.SecondParameter, ctx), "int"))
                    If sev > 10 Then Throw New SqlErrorException(50000, msg)
                Case TypeOf st Is ThrowStatement
                    Dim th = DirectCast(st, ThrowStatement)
                    If th.ErrorNumber Is Nothing Then Throw New SqlErrorException(50000, "THROW")
                    Throw New SqlErrorException(CInt(Convert.ToInt64(ToNumber(Eval(th.ErrorNumber, ctx), "int"))), Convert.ToString(Eval(th.Message, ctx)))
                Case TypeOf st Is TryCatchStatement
                    Dim tc = DirectCast(st, TryCatchStatement)
                    Dim caught As SqlServerError = Nothing
                    Try
                        RunList(tc.TryStatements.Statements, ctx)
                    Catch ex As SqlErrorException
                        caught = s.ToError(ex, ctx)
                    Catch ex As SqliteException
                        caught = s.ToError(ex, ctx)
                    End Try
                    If caught IsNot Nothing Then
                        ctx.ErrNumber = caught.Number : ctx.ErrMessage = caught.Message
                        RunList(tc.CatchStatements.Statements, ctx)
                    End If
                Case Else
                    ' SET options, CREATE DATABASE, GRANT and the like: nothing to do on SQLite.
            End Select
        End Sub

        Private Function Compound(kind As AssignmentKind, v As Var, val As Object, ctx As ExecContext) As Object
            If kind = AssignmentKind.Equals Then Return val
            If val Is DBNull.Value OrElse v.Value Is DBNull.Value Then Return DBNull.Value
            Select Case kind
                Case AssignmentKind.AddEquals
                    If v.Type.IsText Then Return ConvertTo(CStr(v.Value) & CStr(val), v.Type)
                    Return ConvertTo(Convert.ToDouble(v.Value) + Convert.ToDouble(val), v.Type)
                Case AssignmentKind.SubtractEquals : Return ConvertTo(Convert.ToDouble(v.Value) - Convert.ToDouble(val), v.Type)
                Case AssignmentKind.MultiplyEquals : Return ConvertTo(Convert.ToDouble(v.Value) * Convert.ToDouble(val), v.Type)
                Case AssignmentKind.DivideEquals : Return ConvertTo(Convert.ToDouble(v.Value) / Convert.ToDouble(val), v.Type)
            End Select
            Return val
        End Function

        ' ---------------- SQL execution ----------------

        Public Function MakeCommand(sql As String, r As Renderer, ctx As ExecContext) As SqliteCommand
            Dim c = ctx.S.Cmd(sql)
            For Each n In r.UsedVars
                Dim v = ctx.GetVar(n)
                c.Parameters.AddWithValue("@" & n.ToLowerInvariant(), If(v Is Nothing, DBNull.Value, If(v.Value, DBNull.Value)))
            Next
            Return c
        End Function

        Public Function Eval(e As ScalarExpression, ctx As ExecContext) As Object
            If e Is Nothing Then Return DBNull.Value
            If TypeOf e Is VariableReference Then
                Dim v = ctx.GetVar(DirectCast(e, VariableReference).Name)
                If v IsNot Nothing Then Return v.Value
            End If
            If TypeOf e Is StringLiteral Then Return DirectCast(e, StringLiteral).Value
            If TypeOf e Is IntegerLiteral Then Return ToNumber(DirectCast(e, IntegerLiteral).Value, "bigint")
            If TypeOf e Is NullLiteral Then Return DBNull.Value
            Dim r = NewR(ctx)
            Dim sql = "SELECT " & r.R(e)
            Using c = MakeCommand(sql, r, ctx)
                Dim o = c.ExecuteScalar()
                Return If(o, DBNull.Value)
            End Using
        End Function

        Public Function EvalTo(e As ScalarExpression, t As TType, ctx As ExecContext) As Object
            Dim r = NewR(ctx)
            Dim src = r.TypeOfExpr(e)
            Dim v = Eval(e, ctx)
            Return ConvertTo(v, t, If(src Is Nothing, Nothing, src.Name))
        End Function

        Public Function EvalPredicate(b As BooleanExpression, ctx As ExecContext) As Boolean
            Dim r = NewR(ctx)
            Dim sql = "SELECT CASE WHEN " & r.R(b) & " THEN 1 ELSE 0 END"
            Using c = MakeCommand(sql, r, ctx)
                Return Convert.ToInt64(c.ExecuteScalar()) = 1
            End Using
        End Function

        Private Function RenderSelect(sel As SelectStatement, r As Renderer) As String
            If sel.Into IsNot Nothing Then
                Dim first = sel.Into.FirstTokenIndex
                While first > 0 AndAlso sel.ScriptTokenStream(first).TokenType <> TSqlTokenType.Into
                    first -= 1
                End While
                r.MaskRange(first, sel.Into.LastTokenIndex)
            End If
            Dim txt = ""
            If sel.WithCtesAndXmlNamespaces IsNot Nothing Then txt = r.R(sel.WithCtesAndXmlNamespaces) & " "
            Return txt & r.R(sel.QueryExpression)
        End Function

        Private Sub ExecSelect(sel As SelectStatement, ctx As ExecContext)
            Dim r = NewR(ctx)
            r.RegisterCtes(sel.WithCtesAndXmlNamespaces)
            Dim cols = r.InferColumns(sel.QueryExpression)
            Dim sql = RenderSelect(sel, r)
            If sel.Into IsNot Nothing Then
                SelectInto(sel, cols, sql, r, ctx)
                Return
            End If
            Dim setVars As List(Of SelectSetVariable) = Nothing
            Dim qs = TryCast(sel.QueryExpression, QuerySpecification)
            If qs IsNot Nothing AndAlso qs.SelectElements.Any(Function(x) TypeOf x Is SelectSetVariable) Then
                setVars = qs.SelectElements.OfType(Of SelectSetVariable)().ToList()
            End If
            Using c = MakeCommand(sql, r, ctx)
                Using rd = c.ExecuteReader()
                    If setVars IsNot Nothing Then
                        Dim n = 0
                        While rd.Read()
                            For i = 0 To setVars.Count - 1
                                Dim v = ctx.GetVar(setVars(i).Variable.Name)
                                If v Is Nothing Then Throw New SqlErrorException(137, "Must declare the scalar variable """ & setVars(i).Variable.Name & """.")
                                Dim val = ConvertTo(rd.GetValue(i), v.Type, If(cols(i).Type Is Nothing, Nothing, cols(i).Type.Name))
                                v.Value = Compound(setVars(i).AssignmentKind, v, val, ctx)
                            Next
                            n += 1
                        End While
                        ctx.RowCount = n
                        Return
                    End If
                    Dim rs = ReadResult(rd, cols)
                    ctx.RowCount = rs.Rows.Count
                    ctx.Outcome.Results.Add(New StatementResult With {.ResultSet = rs, .RowCount = rs.Rows.Count})
                End Using
            End Using
        End Sub

        Friend Function ReadResult(rd As SqliteDataReader, cols As List(Of OutCol)) As SqlResultSet
            Dim n = rd.FieldCount
            If cols Is Nothing OrElse cols.Count <> n Then
                cols = New List(Of OutCol)
                For i = 0 To n - 1
                    cols.Add(New OutCol With {.Name = rd.GetName(i)})
                Next
            End If
            Dim raw As New List(Of Object())
            While rd.Read()
                Dim row(n - 1) As Object
                rd.GetValues(row)
                raw.Add(row)
            End While
            Dim rs As New SqlResultSet
            For i = 0 To n - 1
                Dim t = cols(i).Type
                If t Is Nothing Then
                    Dim sample As Object = Nothing
                    For Each row In raw
                        If row(i) IsNot DBNull.Value Then sample = row(i) : Exit For
                    Next
                    If TypeOf sample Is Long Then
                        Dim k = i
                        t = If(raw.All(Function(x) x(k) Is DBNull.Value OrElse (TypeOf x(k) Is Long AndAlso Math.Abs(DirectCast(x(k), Long)) <= Integer.MaxValue)), New TType("int"), New TType("bigint"))
                    ElseIf TypeOf sample Is Double Then
                        t = New TType("float")
                    ElseIf TypeOf sample Is Byte() Then
                        t = New TType("varbinary", -1)
                    ElseIf sample Is Nothing Then
                        t = New TType("int")
                    Else
                        t = New TType("nvarchar", 4000)
                    End If
                    cols(i).Type = t
                End If
                Dim sc = t.ToSqlColumn(cols(i).Name)
                If sc.SqlType = "nvarchar" OrElse sc.SqlType = "varchar" Then
                    If sc.Length = 0 Then sc.Length = 1
                End If
                rs.Columns.Add(sc)
            Next
            For Each row In raw
                For i = 0 To n - 1
                    row(i) = ToClient(row(i), cols(i).Type)
                Next
                rs.Rows.Add(row)
            Next
            Return rs
        End Function

        Private Sub SelectInto(sel As SelectStatement, cols As List(Of OutCol), sql As String, r As Renderer, ctx As ExecContext)
            Dim s = ctx.S
            Dim name = sel.Into.BaseIdentifier.Value
            If s.ObjectExists(name) Then Throw New SqlErrorException(2714, "There is already an object named '" & name & "' in the database.")
            Dim ti As New TableInfo With {.Name = name, .SqlName = name, .IsTemp = name.StartsWith("#")}
            Dim i = 0
            For Each c In cols
                Dim ci As New ColumnInfo With {.Name = If(c.Name = "", "Column" & i, c.Name), .Type = If(c.Type, New TType("nvarchar", 4000))}
                ti.Columns.Add(ci)
                i += 1
            Next
            Ddl.CreateSqliteTable(ti, ctx)
            Dim names = String.Join(", ", ti.Columns.Select(Function(c) Renderer.Q(c.Name)))
            Dim src = String.Join(", ", Enumerable.Range(0, cols.Count).Select(Function(k) "c" & k))
            Using c = MakeCommand("WITH __src(" & src & ") AS (" & sql & ") INSERT INTO " & Renderer.Q(ti.SqlName) & " (" & names & ") SELECT " & src & " FROM __src", r, ctx)
                ctx.RowCount = c.ExecuteNonQuery()
            End Using
            ctx.Outcome.Results.Add(New StatementResult With {.RowCount = If(s.NoCount, -1, ctx.RowCount)})
        End Sub

        Private Function TargetTable(tr As TableReference, ctx As ExecContext, ByRef aliasName As String) As TableInfo
            Dim s = ctx.S
            If TypeOf tr Is NamedTableReference Then
                Dim nt = DirectCast(tr, NamedTableReference)
                Dim n = nt.SchemaObject.BaseIdentifier.Value
                Dim ti = s.FindTable(n)
                If ti Is Nothing Then Throw New SqlErrorException(208, "Invalid object name '" & n & "'.")
                aliasName = If(nt.Alias Is Nothing, Nothing, nt.Alias.Value)
                Return ti
            End If
            If TypeOf tr Is VariableTableReference Then
                Return ctx.TableVar(DirectCast(tr, VariableTableReference).Variable.Name)
            End If
            Throw New SqlErrorException(102, "Incorrect syntax near 'INSERT'.")
        End Function

        Private Sub Done(ctx As ExecContext, n As Integer)
            ctx.RowCount = n
            ctx.Outcome.Results.Add(New StatementResult With {.RowCount = If(ctx.S.NoCount, -1, n)})
        End Sub

        Private Sub ExecInsert(ins As InsertStatement, ctx As ExecContext)
            Dim s = ctx.S
            Dim spec = ins.InsertSpecification
            Dim al As String = Nothing
            Dim ti = TargetTable(spec.Target, ctx, al)
            Dim r = NewR(ctx)
            Dim cols As New List(Of ColumnInfo)
            If spec.Columns.Count > 0 Then
                For Each c In spec.Columns
                    Dim cn = c.MultiPartIdentifier.Identifiers.Last().Value
                    Dim ci = ti.Col(cn)
                    If ci Is Nothing Then Throw New SqlErrorException(207, "Invalid column name '" & cn & "'.")
                    cols.Add(ci)
                Next
            Else
                For Each ci In ti.Columns
                    If ci.Identity AndAlso Not s.IdentityInsert.Contains(ti.Name) Then Continue For
                    cols.Add(ci)
                Next
            End If
            Dim idc = ti.IdentityColumn
            If idc IsNot Nothing AndAlso cols.Contains(idc) AndAlso Not s.IdentityInsert.Contains(ti.Name) AndAlso Not ti.IsTemp Then
                Throw New SqlErrorException(544, "Cannot insert explicit value for identity column in table '" & ti.Name & "' when IDENTITY_INSERT is set to OFF.")
            End If
            Dim target = Renderer.Q(ti.SqlName) & " (" & String.Join(", ", cols.Select(Function(c) Renderer.Q(c.Name))) & ")"
            Dim sql As String
            If TypeOf spec.InsertSource Is ValuesInsertSource Then
                Dim vs = DirectCast(spec.InsertSource, ValuesInsertSource)
                If vs.IsDefaultValues Then
                    sql = "INSERT INTO " & Renderer.Q(ti.SqlName) & " DEFAULT VALUES"
                Else
                    Dim rows As New List(Of String)
                    For Each rv In vs.RowValues
                        If rv.ColumnValues.Count <> cols.Count Then
                            If rv.ColumnValues.Count > cols.Count Then Throw New SqlErrorException(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
                            If spec.Columns.Count = 0 Then Throw New SqlErrorException(213, "Column name or number of supplied values does not match table definition.")
                            Throw New SqlErrorException(109, "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
                        End If
                        Dim parts As New List(Of String)
                        For i = 0 To cols.Count - 1
                            Dim v = rv.ColumnValues(i)
                            If TypeOf v Is DefaultLiteral Then
                                parts.Add(If(cols(i).DefaultSql, "NULL"))
                            Else
                                parts.Add(r.ConvSql(r.R(v), cols(i).Type, r.TypeOfExpr(v)))
                            End If
                        Next
                        rows.Add("(" & String.Join(", ", parts) & ")")
                    Next
                    sql = "INSERT INTO " & target & " VALUES " & String.Join(", ", rows)
                End If
            ElseIf TypeOf spec.InsertSource Is SelectInsertSource Then
                Dim q = DirectCast(spec.InsertSource, SelectInsertSource).Select
                Dim srcCols = r.InferColumns(q)
                Dim inner = r.R(q)
                If srcCols.Count <> cols.Count Then
                    Throw New SqlErrorException(120, "The select list for the INSERT statement contains " & If(srcCols.Count < cols.Count, "fewer", "more") & " items than the insert list. The number of SELECT values must match the number of INSERT columns.")
                End If
                Dim names = String.Join(", ", Enumerable.Range(0, cols.Count).Select(Function(k) "c" & k))
                Dim conv = String.Join(", ", Enumerable.Range(0, cols.Count).Select(Function(k) r.ConvSql("c" & k, cols(k).Type, srcCols(k).Type)))
                sql = "WITH __src(" & names & ") AS (" & inner & ") INSERT INTO " & target & " SELECT " & conv & " FROM __src"
            ElseIf TypeOf spec.InsertSource Is ExecuteInsertSource Then
                Dim execOutcome As New BatchOutcome
                Dim execCtx As New ExecContext(s, execOutcome)
                For Each kv In ctx.Vars
                    execCtx.Vars(kv.Key) = kv.Value
                Next
                ExecExecuteSpec(DirectCast(spec.InsertSource, ExecuteInsertSource).Execute, execCtx)
                Dim total = 0
                For Each res In execOutcome.Results
                    If res.ResultSet Is Nothing Then Continue For
                    For Each row In res.ResultSet.Rows
                        Using c = s.Cmd("INSERT INTO " & target & " VALUES (" & String.Join(", ", Enumerable.Range(0, cols.Count).Select(Function(k) "@p" & k)) & ")")
                            For k = 0 To cols.Count - 1
                                c.Parameters.AddWithValue("@p" & k, ConvertTo(FromClient(If(k < row.Length, row(k), DBNull.Value), cols(k).Type), cols(k).Type))
                            Next
                            total += c.ExecuteNonQuery()
                        End Using
                    Next
                Next
                If idc IsNot Nothing AndAlso total > 0 Then s.LastIdentity = s.ScalarRaw("SELECT last_insert_rowid()")
                Done(ctx, total)
                Return
            Else
                Throw New SqlErrorException(102, "Incorrect syntax near 'INSERT'.")
            End If
            Dim n As Integer
            Using c = MakeCommand(sql, r, ctx)
                n = c.ExecuteNonQuery()
            End Using
            If idc IsNot Nothing AndAlso n > 0 AndAlso Not ti.IsTemp Then s.LastIdentity = s.ScalarRaw("SELECT last_insert_rowid()")
            Done(ctx, n)
        End Sub

        Private Sub ExecUpdate(up As UpdateStatement, ctx As ExecContext)
            Dim spec = up.UpdateSpecification
            Dim r = NewR(ctx)
            Dim al As String = Nothing
            Dim ti As TableInfo
            Dim targetSql As String
            If spec.FromClause IsNot Nothing AndAlso TypeOf spec.Target Is NamedTableReference Then
                ' UPDATE x SET ... FROM ... : x may be an alias declared in FROM
                Dim tn = DirectCast(spec.Target, NamedTableReference).SchemaObject.BaseIdentifier.Value
                r.PushScope(spec.FromClause)
                ti = ctx.S.FindTable(tn)
                If ti Is Nothing Then
                    ' resolve alias
                    For Each tr In spec.FromClause.TableReferences
                        Dim nt = TryCast(tr, NamedTableReference)
                        If nt IsNot Nothing AndAlso nt.Alias IsNot Nothing AndAlso String.Equals(nt.Alias.Value, tn, StringComparison.OrdinalIgnoreCase) Then
                            ti = ctx.S.FindTable(nt.SchemaObject.BaseIdentifier.Value)
                        End If
                    Next
                End If
                If ti Is Nothing Then Throw New SqlErrorException(208, "Invalid object name '" & tn & "'.")
                targetSql = Renderer.Q(ti.SqlName)
            Else
                ti = TargetTable(spec.Target, ctx, al)
                r.PushTable(ti, al)
                targetSql = Renderer.Q(ti.SqlName) & If(al IsNot Nothing, " AS " & Renderer.Q(al), "")
            End If
            Dim sets As New List(Of String)
            For Each sc In spec.SetClauses
                Dim a = TryCast(sc, AssignmentSetClause)
                If a Is Nothing Then Continue For
                If a.Column Is Nothing Then Throw New SqlErrorException(102, "Incorrect syntax near '='.")
                Dim cn = a.Column.MultiPartIdentifier.Identifiers.Last().Value
                Dim ci = ti.Col(cn)
                If ci Is Nothing Then Throw New SqlErrorException(207, "Invalid column name '" & cn & "'.")
                Dim v = r.R(a.NewValue)
                Select Case a.AssignmentKind
                    Case AssignmentKind.AddEquals : v = If(ci.Type.IsText, Renderer.Q(ci.Name) & " || " & v, Renderer.Q(ci.Name) & " + " & v)
                    Case AssignmentKind.SubtractEquals : v = Renderer.Q(ci.Name) & " - " & v
                    Case AssignmentKind.MultiplyEquals : v = Renderer.Q(ci.Name) & " * " & v
                    Case AssignmentKind.DivideEquals : v = Renderer.Q(ci.Name) & " / " & v
                End Select
                sets.Add(Renderer.Q(ci.Name) & " = " & r.ConvSql(v, ci.Type, r.TypeOfExpr(a.NewValue)))
            Next
            Dim sql = "UPDATE " & targetSql & " SET " & String.Join(", ", sets)
            If spec.FromClause IsNot Nothing Then
                ' drop the target from FROM when it is named there
                Dim others As New List(Of String)
                Dim targetName = DirectCast(spec.Target, NamedTableReference).SchemaObject.BaseIdentifier.Value
                For Each tr In spec.FromClause.TableReferences
                    Dim nt = TryCast(tr, NamedTableReference)
                    If nt IsNot Nothing AndAlso (String.Equals(nt.SchemaObject.BaseIdentifier.Value, targetName, StringComparison.OrdinalIgnoreCase) OrElse (nt.Alias IsNot Nothing AndAlso String.Equals(nt.Alias.Value, targetName, StringComparison.OrdinalIgnoreCase))) Then
                        If nt.Alias IsNot Nothing Then sql = sql.Replace("UPDATE " & targetSql, "UPDATE " & targetSql & " AS " & Renderer.Q(nt.Alias.Value))
                        Continue For
                    End If
                    others.Add(r.R(tr))
                Next
                If others.Count > 0 Then sql &= " FROM " & String.Join(", ", others)
            End If
            If spec.WhereClause IsNot Nothing Then sql &= " " & r.R(spec.WhereClause)
            r.PopScope()
            Dim n As Integer
            Using c = MakeCommand(sql, r, ctx)
                n = c.ExecuteNonQuery()
            End Using
            Done(ctx, n)
        End Sub

        Private Sub ExecDelete(del As DeleteStatement, ctx As ExecContext)
            Dim spec = del.DeleteSpecification
            Dim r = NewR(ctx)
            Dim al As String = Nothing
            Dim ti = TargetTable(spec.Target, ctx, al)
            r.PushTable(ti, al)
            Dim sql = "DELETE FROM " & Renderer.Q(ti.SqlName) & If(al IsNot Nothing, " AS " & Renderer.Q(al), "")
            If spec.WhereClause IsNot Nothing Then sql &= " " & r.R(spec.WhereClause)
            r.PopScope()
            Dim n As Integer
            Using c = MakeCommand(sql, r, ctx)
                n = c.ExecuteNonQuery()
            End Using
            Done(ctx, n)
        End Sub

        ' ---------------- table variables, procedures, functions ----------------

        Public Sub DeclareTableVar(body As DeclareTableVariableBody, ctx As ExecContext)
            Dim s = ctx.S
            s.TempCounter += 1
            Dim ti As New TableInfo With {.Name = body.VariableName.Value, .SqlName = "__tv" & s.TempCounter & "_" & body.VariableName.Value.TrimStart("@"c), .IsTemp = True}
            Ddl.FillColumns(ti, body.Definition, ctx)
            Ddl.CreateSqliteTable(ti, ctx, registerTemp:=False)
            ctx.TempTables.Add(ti.SqlName)
            ctx.Vars(body.VariableName.Value.TrimStart("@"c)) = New Var With {.Name = body.VariableName.Value, .Type = New TType("table"), .Table = ti}
        End Sub

        Private ReadOnly RoutineCache As New System.Collections.Concurrent.ConcurrentDictionary(Of String, TSqlStatement)

        Friend Function RoutineStatement(body As String) As TSqlStatement
            Dim st As TSqlStatement = Nothing
            If RoutineCache.TryGetValue(body, st) Then Return st
            Dim script = SqlSession.Parse(body)
            st = script.Batches(0).Statements(0)
            If RoutineCache.Count > 500 Then RoutineCache.Clear()
            RoutineCache(body) = st
            Return st
        End Function

        Private Function BindParameters(pars As IList(Of ProcedureParameter), args As List(Of ProcArg), callee As ExecContext, caller As ExecContext, routine As String) As Dictionary(Of String, ProcArg)
            Dim bound As New Dictionary(Of String, ProcArg)(StringComparer.OrdinalIgnoreCase)
            Dim pos = 0
            For Each a In args
                If a.Name IsNot Nothing AndAlso String.Equals(a.Name, "@RETURN_VALUE", StringComparison.OrdinalIgnoreCase) Then Continue For
                If a.Name IsNot Nothing AndAlso a.Name <> "" AndAlso a.Name <> "@" Then
                    Dim key = a.Name.TrimStart("@"c)
                    If Not pars.Any(Function(p) String.Equals(p.VariableName.Value.TrimStart("@"c), key, StringComparison.OrdinalIgnoreCase)) Then
                        Throw New SqlErrorException(8145, a.Name & " is not a parameter for procedure " & routine & ".")
                    End If
                    bound(key) = a
                Else
                    If pos >= pars.Count Then Throw New SqlErrorException(8144, "Procedure or function " & routine & " has too many arguments specified.")
                    bound(pars(pos).VariableName.Value.TrimStart("@"c)) = a
                End If
                pos += 1
            Next
            For Each p In pars
                Dim key = p.VariableName.Value.TrimStart("@"c)
                Dim t = TType.FromRef(p.DataType)
                Dim a As ProcArg = Nothing
                Dim val As Object
                If bound.TryGetValue(key, a) AndAlso Not (a.Value Is Nothing) AndAlso Not (TypeOf a.Value Is DefaultMarker) Then
                    val = ConvertTo(a.Value, t, If(a.Type Is Nothing, Nothing, a.Type.Name))
                ElseIf p.Value IsNot Nothing Then
                    val = EvalTo(p.Value, t, callee)
                Else
                    Throw New SqlErrorException(201, "Procedure or function '" & routine & "' expects parameter '" & p.VariableName.Value & "', which was not supplied.")
                End If
                callee.Declare(key, t, val)
            Next
            Return bound
        End Function

        Friend Class DefaultMarker
        End Class

        ''' <summary>Runs a stored procedure; results go to ctx's outcome. Returns the RETURN value.</summary>
        Public Function RunProcedure(name As String, args As List(Of ProcArg), ctx As ExecContext) As Integer
            Dim s = ctx.S
            Dim kind As String = Nothing
            Dim body = s.ProcBody(name, kind)
            If body Is Nothing OrElse kind <> "P" Then Throw New SqlErrorException(2812, "Could not find stored procedure '" & name & "'.")
            If ctx.Depth > 32 Then Throw New SqlErrorException(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).")
            Dim st = DirectCast(RoutineStatement(body), ProcedureStatementBody)
            Dim callee As New ExecContext(s, ctx.Outcome) With {.ProcName = name, .Depth = ctx.Depth + 1}
            Try
                Dim bound = BindParameters(st.Parameters, args, callee, ctx, name)
                If st.StatementList IsNot Nothing Then RunList(st.StatementList.Statements, callee)
                For Each kv In bound
                    If kv.Value.IsOutput Then
                        Dim v = callee.GetVar(kv.Key)
                        kv.Value.Value = v.Value
                        kv.Value.Type = v.Type
                    End If
                Next
                Return If(callee.ReturnValue, 0)
            Finally
                callee.Cleanup()
            End Try
        End Function

        Private Sub ExecExecute(ex As ExecuteStatement, ctx As ExecContext)
            ExecExecuteSpec(ex.ExecuteSpecification, ctx)
        End Sub

        Private Sub ExecExecuteSpec(spec As ExecuteSpecification, ctx As ExecContext)
            Dim s = ctx.S
            If TypeOf spec.ExecutableEntity Is ExecutableStringList Then
                Dim esl = DirectCast(spec.ExecutableEntity, ExecutableStringList)
                Dim sb As New StringBuilder
                For Each part In esl.Strings
                    sb.Append(Convert.ToString(Eval(part, ctx)))
                Next
                RunDynamic(sb.ToString(), New List(Of ProcArg), Nothing, ctx)
                Return
            End If
            Dim pr = DirectCast(spec.ExecutableEntity, ExecutableProcedureReference)
            Dim name As String
            If pr.ProcedureReference.ProcedureReference IsNot Nothing Then
                name = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value
            Else
                name = SqlSession.CleanName(Convert.ToString(Eval(pr.ProcedureReference.ProcedureVariable, ctx)))
            End If
            Dim args As New List(Of ProcArg)
            Dim r = NewR(ctx)
            For Each p In pr.Parameters
                Dim a As New ProcArg With {.Name = If(p.Variable Is Nothing, Nothing, p.Variable.Name), .IsOutput = p.IsOutput}
                If TypeOf p.ParameterValue Is DefaultLiteral Then
                    a.Value = New DefaultMarker()
                Else
                    a.Value = Eval(p.ParameterValue, ctx)
                    a.Type = r.TypeOfExpr(p.ParameterValue)
                End If
                args.Add(a)
            Next
            Dim rv As Integer
            If String.Equals(name, "sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                If args.Count = 0 Then Throw New SqlErrorException(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
                Dim sqlText = Convert.ToString(args(0).Value)
                Dim decl = If(args.Count > 1, Convert.ToString(args(1).Value), "")
                RunDynamic(sqlText, args.Skip(2).ToList(), decl, ctx)
                ' output parameters of sp_executesql
                For i = 2 To args.Count - 1
                    If args(i).IsOutput Then
                        Dim pv = pr.Parameters(i).ParameterValue
                        If TypeOf pv Is VariableReference Then
                            Dim v = ctx.GetVar(DirectCast(pv, VariableReference).Name)
                            If v IsNot Nothing Then v.Value = ConvertTo(args(i).Value, v.Type)
                        End If
                    End If
                Next
                rv = 0
            Else
                rv = RunProcedure(name, args, ctx)
                For i = 0 To args.Count - 1
                    If args(i).IsOutput Then
                        Dim pv = pr.Parameters(i).ParameterValue
                        If TypeOf pv Is VariableReference Then
                            Dim v = ctx.GetVar(DirectCast(pv, VariableReference).Name)
                            If v IsNot Nothing Then v.Value = ConvertTo(args(i).Value, v.Type)
                        End If
                    End If
                Next
            End If
            If spec.Variable IsNot Nothing Then
                Dim v = ctx.GetVar(spec.Variable.Name)
                If v IsNot Nothing Then v.Value = ConvertTo(CLng(rv), v.Type)
            End If
        End Sub

        ''' <summary>sp_executesql / EXEC('...'): runs SQL text with declared parameters.</summary>
        Private Sub RunDynamic(sqlText As String, args As List(Of ProcArg), decl As String, ctx As ExecContext)
            Dim s = ctx.S
            Dim callee As New ExecContext(s, ctx.Outcome) With {.ProcName = ctx.ProcName, .Depth = ctx.Depth + 1}
            Try
                Dim pars As New List(Of ProcedureParameter)
                If Not String.IsNullOrWhiteSpace(decl) Then
                    Dim st = RoutineStatement("CREATE PROCEDURE __dyn " & decl & " AS RETURN")
                    pars.AddRange(DirectCast(st, ProcedureStatementBody).Parameters)
                End If
                Dim bound = BindParameters(pars, args, callee, ctx, "sp_executesql")
                Dim script = SqlSession.Parse(sqlText)
                For Each b In script.Batches
                    RunList(b.Statements, callee)
                Next
                ctx.RowCount = callee.RowCount
                For Each kv In bound
                    If kv.Value.IsOutput Then kv.Value.Value = callee.GetVar(kv.Key).Value
                Next
            Finally
                callee.Cleanup()
            End Try
        End Sub

        ''' <summary>Runs a table-valued function for a FROM reference; gives the temp table holding its rows.</summary>
        Public Function TableFunction(ft As SchemaObjectFunctionTableReference, ctx As ExecContext, r As Renderer) As TableInfo
            Dim s = ctx.S
            Dim name = ft.SchemaObject.BaseIdentifier.Value
            Dim args As New List(Of ProcArg)
            For Each p In ft.Parameters
                args.Add(New ProcArg With {.Value = Eval(p, ctx), .Type = r.TypeOfExpr(p)})
            Next
            Dim key = "__tvf_" & ft.GetHashCode() & "_" & String.Join(ChrW(1), args.Select(Function(a) Convert.ToString(a.Value)))
            Dim cached = ctx.GetVar(key)
            If cached IsNot Nothing Then Return cached.Table
            Dim kind As String = Nothing
            Dim body = s.ProcBody(name, kind)
            If body Is Nothing OrElse (kind <> "TF" AndAlso kind <> "IF") Then Throw New SqlErrorException(208, "Invalid object name '" & name & "'.")
            Dim fs = DirectCast(RoutineStatement(body), FunctionStatementBody)
            Dim callee As New ExecContext(s, New BatchOutcome) With {.ProcName = name, .Depth = ctx.Depth + 1}
            BindParameters(fs.Parameters, args, callee, ctx, name)
            Dim ti As TableInfo
            If kind = "TF" Then
                Dim rt = DirectCast(fs.ReturnType, TableValuedFunctionReturnType)
                DeclareTableVar(rt.DeclareTableVariableBody, callee)
                ti = callee.TableVar(rt.DeclareTableVariableBody.VariableName.Value)
                callee.TempTables.Remove(ti.SqlName)
                RunList(fs.StatementList.Statements, callee)
            Else
                Dim sel = DirectCast(fs.ReturnType, SelectFunctionReturnType).SelectStatement
                Dim rr = New Renderer(s, callee)
                Dim cols = rr.InferColumns(sel.QueryExpression)
                Dim sql = rr.R(sel.QueryExpression)
                s.TempCounter += 1
                ti = New TableInfo With {.Name = name, .SqlName = "__tf" & s.TempCounter & "_" & name, .IsTemp = True}
                Dim i = 0
                For Each c In cols
                    ti.Columns.Add(New ColumnInfo With {.Name = If(c.Name = "", "Column" & i, c.Name), .Type = If(c.Type, New TType("nvarchar", 4000))})
                    i += 1
                Next
                Ddl.CreateSqliteTable(ti, callee, registerTemp:=False)
                Using c = MakeCommand("INSERT INTO " & Renderer.Q(ti.SqlName) & " " & sql, rr, callee)
                    c.ExecuteNonQuery()
                End Using
            End If
            callee.Cleanup()
            ctx.TempTables.Add(ti.SqlName)
            ctx.Vars(key) = New Var With {.Name = key, .Type = New TType("table"), .Table = ti}
            Return ti
        End Function

        Public Function ScalarFunctionType(body As String) As TType
            Dim fs = TryCast(RoutineStatement(body), FunctionStatementBody)
            If fs Is Nothing OrElse Not TypeOf fs.ReturnType Is ScalarFunctionReturnType Then Return Nothing
            Return TType.FromRef(DirectCast(fs.ReturnType, ScalarFunctionReturnType).DataType)
        End Function

        ''' <summary>Called from SQLite (tsql_udf) to run a scalar user function.</summary>
        Public Function CallScalar(s As SqlSession, name As String, values As Object()) As Object
            Dim kind As String = Nothing
            Dim body = s.ProcBody(name, kind)
            Dim fs = DirectCast(RoutineStatement(body), FunctionStatementBody)
            Dim callee As New ExecContext(s, New BatchOutcome) With {.ProcName = name, .ScalarReturn = TType.FromRef(DirectCast(fs.ReturnType, ScalarFunctionReturnType).DataType)}
            Dim args = values.Select(Function(v) New ProcArg With {.Value = v}).ToList()
            BindParameters(fs.Parameters, args, callee, callee, name)
            Try
                RunList(fs.StatementList.Statements, callee)
                Dim rv = callee.GetVar("__return")
                Return If(rv Is Nothing, DBNull.Value, rv.Value)
            Finally
                callee.Cleanup()
            End Try
        End Function

    End Module

End Namespace
