' Part of the stand-in for Microsoft SQL Server: DDL (tables, columns, views, procedures, functions) kept in SQLite plus a catalog of T-SQL types.
Imports System.Collections.Generic
Imports System.Linq
Imports System.Text
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServerStandIn

    Friend Module Ddl

        Private Function Q(n As String) As String
            Return Renderer.Q(n)
        End Function

        Private Function NewColumn(cd As ColumnDefinition, r As Renderer) As ColumnInfo
            Dim ci As New ColumnInfo With {.Name = cd.ColumnIdentifier.Value}
            If cd.DataType Is Nothing Then
                ci.Type = If(cd.ComputedColumnExpression IsNot Nothing, If(r.TypeOfExpr(cd.ComputedColumnExpression), New TType("nvarchar", 4000)), New TType("nvarchar", 4000))
            Else
                ci.Type = TType.FromRef(cd.DataType)
            End If
            If cd.IdentityOptions IsNot Nothing Then ci.Identity = True : ci.NotNull = True
            For Each c In cd.Constraints
                If TypeOf c Is NullableConstraintDefinition Then
                    ci.NotNull = Not DirectCast(c, NullableConstraintDefinition).Nullable
                ElseIf TypeOf c Is UniqueConstraintDefinition AndAlso DirectCast(c, UniqueConstraintDefinition).IsPrimaryKey Then
                    ci.Pk = True : ci.NotNull = True
                ElseIf TypeOf c Is DefaultConstraintDefinition Then
                    ci.DefaultSql = DefaultSql(DirectCast(c, DefaultConstraintDefinition).Expression, ci.Type, r)
                End If
            Next
            If cd.DefaultConstraint IsNot Nothing Then ci.DefaultSql = DefaultSql(cd.DefaultConstraint.Expression, ci.Type, r)
            Return ci
        End Function

        Private Function DefaultSql(e As ScalarExpression, t As TType, r As Renderer) As String
            Dim inner = e
            While TypeOf inner Is ParenthesisExpression
                inner = DirectCast(inner, ParenthesisExpression).Expression
            End While
            If TypeOf inner Is NullLiteral Then Return Nothing
            If TypeOf inner Is IntegerLiteral OrElse TypeOf inner Is NumericLiteral OrElse TypeOf inner Is RealLiteral Then
                If t.IsText Then Return Renderer.Lit(DirectCast(inner, Literal).Value)
                Return DirectCast(inner, Literal).Value
            End If
            If TypeOf inner Is StringLiteral AndAlso (t.IsText OrElse t.Cat = "bin") Then Return Renderer.Lit(DirectCast(inner, StringLiteral).Value)
            Return "(" & r.ConvSql(r.R(inner), t, r.TypeOfExpr(inner)) & ")"
        End Function

        Public Sub FillColumns(ti As TableInfo, def As TableDefinition, ctx As ExecContext)
            Dim r As New Renderer(ctx.S, ctx)
            For Each cd In def.ColumnDefinitions
                If ti.Col(cd.ColumnIdentifier.Value) IsNot Nothing Then
                    Throw New SqlErrorException(2705, "Column names in each table must be unique. Column name '" & cd.ColumnIdentifier.Value & "' in table '" & ti.Name & "' is specified more than once.")
                End If
                ti.Columns.Add(NewColumn(cd, r))
            Next
            For Each tc In def.TableConstraints
                Dim uc = TryCast(tc, UniqueConstraintDefinition)
                If uc IsNot Nothing AndAlso uc.IsPrimaryKey Then
                    For Each c In uc.Columns
                        Dim ci = ti.Col(c.Column.MultiPartIdentifier.Identifiers.Last().Value)
                        If ci IsNot Nothing Then ci.Pk = True : ci.NotNull = True
                    Next
                ElseIf TypeOf tc Is DefaultConstraintDefinition Then
                    Dim dc = DirectCast(tc, DefaultConstraintDefinition)
                    If dc.Column IsNot Nothing Then
                        Dim ci = ti.Col(dc.Column.Value)
                        If ci IsNot Nothing Then ci.DefaultSql = DefaultSql(dc.Expression, ci.Type, r)
                    End If
                End If
            Next
        End Sub

        Private Function ColumnDecl(ci As ColumnInfo, ti As TableInfo) As String
            Dim sb As New StringBuilder(Q(ci.Name))
            If ci.Identity Then
                sb.Append(" INTEGER PRIMARY KEY AUTOINCREMENT")
            Else
                sb.Append(" " & ci.Type.SqliteDecl())
                If ci.NotNull Then sb.Append(" NOT NULL")
            End If
            If ci.DefaultSql IsNot Nothing AndAlso Not ci.Identity Then sb.Append(" DEFAULT " & ci.DefaultSql)
            Return sb.ToString()
        End Function

        Public Function TableDdl(ti As TableInfo, sqlName As String, temp As Boolean) As String
            Dim parts = ti.Columns.Select(Function(c) ColumnDecl(c, ti)).ToList()
            Dim pkCols = ti.Columns.Where(Function(c) c.Pk).ToList()
            Dim idc = ti.IdentityColumn
            If pkCols.Count > 0 AndAlso Not (pkCols.Count = 1 AndAlso pkCols(0) Is idc) Then
                parts.Add("UNIQUE (" & String.Join(", ", pkCols.Select(Function(c) Q(c.Name))) & ")")
            End If
            Return "CREATE " & If(temp, "TEMP ", "") & "TABLE " & Q(sqlName) & " (" & String.Join(", ", parts) & ")"
        End Function

        Public Sub CreateSqliteTable(ti As TableInfo, ctx As ExecContext, Optional registerTemp As Boolean = True)
            Dim s = ctx.S
            s.ExecRaw(TableDdl(ti, ti.SqlName, ti.IsTemp))
            Dim idc = ti.IdentityColumn
            If idc IsNot Nothing AndAlso ti.Seed <> 1 Then
                s.ExecRaw("INSERT INTO " & If(ti.IsTemp, "temp.", "") & "sqlite_sequence (name, seq) VALUES (" & Renderer.Lit(ti.SqlName) & ", " & (ti.Seed - 1) & ")")
            End If
            If Not ti.IsTemp OrElse registerTemp Then s.SaveCatalog(ti)
        End Sub

        Public Sub CreateTable(st As CreateTableStatement, ctx As ExecContext)
            Dim s = ctx.S
            Dim name = st.SchemaObjectName.BaseIdentifier.Value
            If s.ObjectExists(name) Then Throw New SqlErrorException(2714, "There is already an object named '" & name & "' in the database.")
            Dim ti As New TableInfo With {.Name = name, .SqlName = name, .IsTemp = name.StartsWith("#")}
            If st.Definition Is Nothing Then Throw New SqlErrorException(102, "Incorrect syntax near '" & name & "'.")
            FillColumns(ti, st.Definition, ctx)
            For Each cd In st.Definition.ColumnDefinitions
                If cd.IdentityOptions IsNot Nothing AndAlso cd.IdentityOptions.IdentitySeed IsNot Nothing Then
                    Dim sv = Interpreter.Eval(cd.IdentityOptions.IdentitySeed, ctx)
                    ti.Seed = Convert.ToInt64(ToNumber(sv, "bigint"))
                End If
            Next
            If ti.Columns.Where(Function(c) c.Identity).Count > 1 Then
                Throw New SqlErrorException(2744, "Multiple identity columns specified for table '" & name & "'. Only one identity column per table is allowed.")
            End If
            CreateSqliteTable(ti, ctx)
        End Sub

        Private Function NeedTable(so As SchemaObjectName, ctx As ExecContext) As TableInfo
            Dim ti = ctx.S.FindTable(so.BaseIdentifier.Value)
            If ti Is Nothing OrElse ti.IsView Then
                Throw New SqlErrorException(4902, "Cannot find the object """ & so.BaseIdentifier.Value & """ because it does not exist or you do not have permissions.")
            End If
            Return ti
        End Function

        Public Sub AlterAdd(st As AlterTableAddTableElementStatement, ctx As ExecContext)
            Dim s = ctx.S
            Dim ti = NeedTable(st.SchemaObjectName, ctx)
            Dim r As New Renderer(s, ctx)
            Dim added As New List(Of ColumnInfo)
            For Each cd In st.Definition.ColumnDefinitions
                If ti.Col(cd.ColumnIdentifier.Value) IsNot Nothing OrElse added.Any(Function(a) String.Equals(a.Name, cd.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase)) Then
                    Throw New SqlErrorException(2705, "Column names in each table must be unique. Column name '" & cd.ColumnIdentifier.Value & "' in table '" & ti.Name & "' is specified more than once.")
                End If
                added.Add(NewColumn(cd, r))
            Next
            Dim rebuild = False
            For Each ci In added
                If ci.Identity AndAlso ti.IdentityColumn IsNot Nothing Then
                    Throw New SqlErrorException(2744, "Multiple identity columns specified for table '" & ti.Name & "'. Only one identity column per table is allowed.")
                End If
                If ci.Identity OrElse ci.Pk OrElse (ci.DefaultSql IsNot Nothing AndAlso ci.DefaultSql.StartsWith("(")) Then rebuild = True
            Next
            ' table-level constraints: defaults FOR a column, primary keys
            For Each tc In st.Definition.TableConstraints
                If TypeOf tc Is DefaultConstraintDefinition Then
                    Dim dc = DirectCast(tc, DefaultConstraintDefinition)
                    Dim ci = If(ti.Col(dc.Column.Value), added.FirstOrDefault(Function(a) String.Equals(a.Name, dc.Column.Value, StringComparison.OrdinalIgnoreCase)))
                    If ci Is Nothing Then Throw New SqlErrorException(1752, "Column '" & dc.Column.Value & "' in table '" & ti.Name & "' is invalid for creating a default constraint.")
                    ci.DefaultSql = DefaultSql(dc.Expression, ci.Type, r)
                    rebuild = True
                ElseIf TypeOf tc Is UniqueConstraintDefinition AndAlso DirectCast(tc, UniqueConstraintDefinition).IsPrimaryKey Then
                    For Each c In DirectCast(tc, UniqueConstraintDefinition).Columns
                        Dim ci = ti.Col(c.Column.MultiPartIdentifier.Identifiers.Last().Value)
                        If ci IsNot Nothing Then ci.Pk = True : ci.NotNull = True
                    Next
                    rebuild = True
                End If
            Next
            If rebuild Then
                For Each ci In added
                    ti.Columns.Add(ci)
                Next
                RebuildTable(ti, ctx, fillDefaults:=added)
                Return
            End If
            For Each ci In added
                Dim decl = ColumnDecl(ci, ti)
                If ci.NotNull AndAlso ci.DefaultSql Is Nothing Then
                    Dim cnt = Convert.ToInt64(s.ScalarRaw("SELECT count(*) FROM " & Q(ti.SqlName)))
                    If cnt > 0 Then Throw New SqlErrorException(4901, "ALTER TABLE only allows columns to be added that can contain nulls, or have a DEFAULT definition specified, or the column being added is an identity or timestamp column, or alternatively if none of the previous conditions are satisfied the table must be empty to allow addition of this column. Column '" & ci.Name & "' cannot be added to non-empty table '" & ti.Name & "' because it does not satisfy these conditions.")
                    decl = Q(ci.Name) & " " & ci.Type.SqliteDecl() ' SQLite cannot add NOT NULL without a default; the table is empty
                End If
                s.ExecRaw("ALTER TABLE " & Q(ti.SqlName) & " ADD COLUMN " & decl)
                ti.Columns.Add(ci)
            Next
            s.SaveCatalog(ti)
        End Sub

        ''' <summary>Re-creates a table from the catalog (new types, defaults or keys), keeping its rows.</summary>
        Public Sub RebuildTable(ti As TableInfo, ctx As ExecContext, Optional fillDefaults As List(Of ColumnInfo) = Nothing)
            Dim s = ctx.S
            Dim existing As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
            Using c = s.Cmd("SELECT name FROM pragma_table_info(" & Renderer.Lit(ti.SqlName) & ")")
                Using rd = c.ExecuteReader()
                    While rd.Read()
                        existing.Add(rd.GetString(0))
                    End While
                End Using
            End Using
            Dim tmp = "__rebuild_" & ti.SqlName
            Dim ownTx = Not s.InTransaction
            s.ExecRaw("PRAGMA legacy_alter_table=ON")
            If ownTx Then s.BeginTransaction()
            Try
                s.ExecRaw(TableDdl(ti, tmp, ti.IsTemp))
                Dim copyCols = ti.Columns.Where(Function(c) existing.Contains(c.Name)).ToList()
                Dim nullCols = ti.Columns.Where(Function(c) Not existing.Contains(c.Name) AndAlso Not c.NotNull AndAlso c.DefaultSql IsNot Nothing).ToList()
                Dim names = String.Join(", ", copyCols.Concat(nullCols).Select(Function(c) Q(c.Name)))
                Dim vals = String.Join(", ", copyCols.Select(Function(c) If(c.Identity OrElse c.Type.Cat = "bin", Q(c.Name), "tsql_conv(" & Q(c.Name) & ", " & Renderer.Lit(c.Type.Name) & ", " & c.Type.Length & ", " & c.Type.Precision & ", " & c.Type.Scale & ")")).Concat(nullCols.Select(Function(c) "NULL")))
                If copyCols.Count > 0 Then s.ExecRaw("INSERT INTO " & Q(tmp) & " (" & names & ") SELECT " & vals & " FROM " & Q(ti.SqlName))
                If fillDefaults IsNot Nothing Then
                    For Each ci In fillDefaults
                        If ci.DefaultSql IsNot Nothing AndAlso ci.NotNull Then s.ExecRaw("UPDATE " & Q(tmp) & " SET " & Q(ci.Name) & " = " & ci.DefaultSql)
                    Next
                End If
                s.ExecRaw("DROP TABLE " & Q(ti.SqlName))
                s.ExecRaw("ALTER TABLE " & Q(tmp) & " RENAME TO " & Q(ti.SqlName))
                s.SaveCatalog(ti)
                If ownTx Then s.CommitTransaction()
            Catch
                If ownTx AndAlso s.InTransaction Then s.RollbackTransaction()
                Throw
            Finally
                s.ExecRaw("PRAGMA legacy_alter_table=OFF")
            End Try
        End Sub

        Public Sub AlterColumn(st As AlterTableAlterColumnStatement, ctx As ExecContext)
            Dim ti = NeedTable(st.SchemaObjectName, ctx)
            Dim ci = ti.Col(st.ColumnIdentifier.Value)
            If ci Is Nothing Then Throw New SqlErrorException(4924, "ALTER TABLE ALTER COLUMN failed because column '" & st.ColumnIdentifier.Value & "' does not exist in table '" & ti.Name & "'.")
            If st.DataType Is Nothing Then Return
            Dim nt = TType.FromRef(st.DataType)
            Dim oldDecl = ci.Type.SqliteDecl()
            ' existing values must convert, as on SQL Server
            If nt.Cat <> ci.Type.Cat AndAlso Not nt.IsText Then
                Using c = ctx.S.Cmd("SELECT " & Q(ci.Name) & " FROM " & Q(ti.SqlName) & " WHERE " & Q(ci.Name) & " IS NOT NULL")
                    Using rd = c.ExecuteReader()
                        While rd.Read()
                            ConvertTo(rd.GetValue(0), nt, ci.Type.Name)
                        End While
                    End Using
                End Using
            End If
            ci.Type = nt
            ' ALTER COLUMN without NOT NULL makes the column nullable, as on SQL Server
            Dim oldNotNull = ci.NotNull
            If st.AlterTableAlterColumnOption = AlterTableAlterColumnOption.NotNull Then
                ci.NotNull = True
            ElseIf Not ci.Pk AndAlso Not ci.Identity Then
                ci.NotNull = False
            End If
            If nt.SqliteDecl() <> oldDecl OrElse oldNotNull <> ci.NotNull Then
                RebuildTable(ti, ctx)
            Else
                ctx.S.SaveCatalog(ti)
            End If
        End Sub

        Public Sub AlterDrop(st As AlterTableDropTableElementStatement, ctx As ExecContext)
            Dim ti = NeedTable(st.SchemaObjectName, ctx)
            Dim changed = False
            For Each el In st.AlterTableDropTableElements
                If el.TableElementType = TableElementType.Column Then
                    Dim ci = ti.Col(el.Name.Value)
                    If ci Is Nothing Then Throw New SqlErrorException(4924, "ALTER TABLE DROP COLUMN failed because column '" & el.Name.Value & "' does not exist in table '" & ti.Name & "'.")
                    ti.Columns.Remove(ci)
                    changed = True
                End If
            Next
            If changed Then RebuildTable(ti, ctx)
        End Sub

        Public Sub DropObjects(objs As IList(Of SchemaObjectName), ifExists As Boolean, what As String, ctx As ExecContext)
            Dim s = ctx.S
            For Each o In objs
                Dim name = o.BaseIdentifier.Value
                Select Case what
                    Case "table", "view"
                        Dim ti = s.FindTableExact(name)
                        If ti Is Nothing OrElse ti.IsView <> (what = "view") Then
                            If ifExists Then Continue For
                            Throw New SqlErrorException(3701, "Cannot drop the " & what & " '" & name & "', because it does not exist or you do not have permission.")
                        End If
                        s.ExecRaw("DROP " & what.ToUpperInvariant() & " " & Q(ti.SqlName))
                        s.DropCatalog(ti.Name)
                    Case Else
                        Dim kind As String = Nothing
                        If s.ProcBody(name, kind) Is Nothing Then
                            If ifExists Then Continue For
                            Throw New SqlErrorException(3701, "Cannot drop the " & what & " '" & name & "', because it does not exist or you do not have permission.")
                        End If
                        Using c = s.Cmd("DELETE FROM __procs WHERE name = @n")
                            c.Parameters.AddWithValue("@n", name)
                            c.ExecuteNonQuery()
                        End Using
                End Select
            Next
        End Sub

        Public Sub CreateView(st As ViewStatementBody, ctx As ExecContext)
            Dim s = ctx.S
            Dim name = st.SchemaObjectName.BaseIdentifier.Value
            Dim existing = s.FindTableExact(name)
            Dim isAlter = TypeOf st Is AlterViewStatement, orAlter = TypeOf st Is CreateOrAlterViewStatement
            If isAlter AndAlso (existing Is Nothing OrElse Not existing.IsView) Then Throw New SqlErrorException(208, "Invalid object name '" & name & "'.")
            If Not isAlter AndAlso Not orAlter AndAlso s.ObjectExists(name) Then Throw New SqlErrorException(2714, "There is already an object named '" & name & "' in the database.")
            Dim r As New Renderer(s, ctx)
            Dim cols = r.InferColumns(st.SelectStatement.QueryExpression)
            Dim sql = r.R(st.SelectStatement.QueryExpression)
            If r.UsedVars.Count > 0 Then Throw New SqlErrorException(4104, "Views or functions may not use variables.")
            If existing IsNot Nothing AndAlso existing.IsView Then s.ExecRaw("DROP VIEW " & Q(existing.SqlName))
            Dim ti As New TableInfo With {.Name = name, .SqlName = name, .IsView = True}
            Dim i = 0
            For Each c In cols
                Dim cn = If(st.Columns IsNot Nothing AndAlso i < st.Columns.Count, st.Columns(i).Value, c.Name)
                ti.Columns.Add(New ColumnInfo With {.Name = cn, .Type = If(c.Type, New TType("nvarchar", 4000))})
                i += 1
            Next
            Dim colList = ""
            If st.Columns IsNot Nothing AndAlso st.Columns.Count > 0 Then colList = " (" & String.Join(", ", st.Columns.Select(Function(c) Q(c.Value))) & ")"
            s.ExecRaw("CREATE VIEW " & Q(name) & colList & " AS " & sql)
            s.SaveCatalog(ti)
        End Sub

        Public Sub StoreRoutine(name As String, kind As String, st As TSqlStatement, ctx As ExecContext)
            Dim s = ctx.S
            Dim isAlter = TypeOf st Is AlterProcedureStatement OrElse TypeOf st Is AlterFunctionStatement
            Dim orAlter = TypeOf st Is CreateOrAlterProcedureStatement OrElse TypeOf st Is CreateOrAlterFunctionStatement
            Dim k As String = Nothing
            Dim exists = s.ProcBody(name, k) IsNot Nothing
            If isAlter AndAlso Not exists Then Throw New SqlErrorException(208, "Invalid object name '" & name & "'.")
            If Not isAlter AndAlso Not orAlter AndAlso (exists OrElse s.FindTableExact(name) IsNot Nothing) Then
                Throw New SqlErrorException(2714, "There is already an object named '" & name & "' in the database.")
            End If
            Dim sb As New StringBuilder
            For i = st.FirstTokenIndex To st.LastTokenIndex
                sb.Append(st.ScriptTokenStream(i).Text)
            Next
            Dim body = sb.ToString()
            ' the stored text must parse on its own (it is re-read at each call)
            Interpreter.RoutineStatement(body)
            Using c = s.Cmd("INSERT OR REPLACE INTO __procs (name, kind, body) VALUES (@n, @k, @b)")
                c.Parameters.AddWithValue("@n", name)
                c.Parameters.AddWithValue("@k", kind)
                c.Parameters.AddWithValue("@b", body)
                c.ExecuteNonQuery()
            End Using
        End Sub

    End Module

End Namespace
