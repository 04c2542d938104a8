' Part of the stand-in for Microsoft SQL Server: rewrites parsed T-SQL into SQLite SQL (token splicing), with T-SQL typing.
Imports System.Collections
Imports System.Collections.Generic
Imports System.Linq
Imports System.Reflection
Imports System.Text
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServerStandIn

    Friend Class ScopeTable
        Public AliasName As String
        Public Table As TableInfo
    End Class

    Friend Class OutCol
        Public Name As String
        Public Type As TType
    End Class

    Friend Class Renderer
        Private ReadOnly S As SqlSession
        Private ReadOnly Ctx As ExecContext
        Private ReadOnly Scopes As New List(Of List(Of ScopeTable))
        Public ReadOnly UsedVars As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Public ReadOnly Masked As New HashSet(Of Integer)
        Public ReadOnly Ctes As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
        Private ReadOnly OverrideMap As New Dictionary(Of TSqlFragment, String)
        Private Shared ReadOnly PropCache As New System.Collections.Concurrent.ConcurrentDictionary(Of Type, PropertyInfo())

        Public Sub New(session As SqlSession, ctx As ExecContext)
            S = session
            Me.Ctx = ctx
        End Sub

        Public Shared Function Q(name As String) As String
            Return "`" & name.Replace("`", "``") & "`"
        End Function

        Public Shared Function Lit(s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        ' ---------------- generic splicing ----------------

        Private Shared Function Props(t As Type) As PropertyInfo()
            Return PropCache.GetOrAdd(t, Function(tt)
                                             Return tt.GetProperties(BindingFlags.Public Or BindingFlags.Instance).Where(
                                             Function(p) p.GetIndexParameters().Length = 0 AndAlso p.Name <> "ScriptTokenStream" AndAlso
                                                 (GetType(TSqlFragment).IsAssignableFrom(p.PropertyType) OrElse
                                                  (p.PropertyType.IsGenericType AndAlso GetType(IEnumerable).IsAssignableFrom(p.PropertyType) AndAlso
                                                   GetType(TSqlFragment).IsAssignableFrom(p.PropertyType.GetGenericArguments()(0))))).ToArray()
                                         End Function)
        End Function

        Private Shared Function Children(f As TSqlFragment) As List(Of TSqlFragment)
            Dim l As New List(Of TSqlFragment)
            For Each p In Props(f.GetType())
                Dim v = p.GetValue(f)
                If v Is Nothing Then Continue For
                If TypeOf v Is TSqlFragment Then
                    Dim c = DirectCast(v, TSqlFragment)
                    If c.FirstTokenIndex >= f.FirstTokenIndex AndAlso c.LastTokenIndex <= f.LastTokenIndex AndAlso c.FirstTokenIndex >= 0 Then l.Add(c)
                Else
                    For Each o In DirectCast(v, IEnumerable)
                        Dim c = TryCast(o, TSqlFragment)
                        If c IsNot Nothing AndAlso c.FirstTokenIndex >= f.FirstTokenIndex AndAlso c.LastTokenIndex <= f.LastTokenIndex AndAlso c.FirstTokenIndex >= 0 Then l.Add(c)
                    Next
                End If
            Next
            l.Sort(Function(a, b)
                       If a.FirstTokenIndex <> b.FirstTokenIndex Then Return a.FirstTokenIndex.CompareTo(b.FirstTokenIndex)
                       Return b.LastTokenIndex.CompareTo(a.LastTokenIndex)
                   End Function)
            Return l
        End Function

        Public Function Generic(f As TSqlFragment) As String
            Dim sb As New StringBuilder
            Dim kids = Children(f)
            Dim toks = f.ScriptTokenStream
            Dim i = f.FirstTokenIndex
            Dim k = 0
            While i <= f.LastTokenIndex
                While k < kids.Count AndAlso kids(k).FirstTokenIndex < i
                    k += 1
                End While
                If k < kids.Count AndAlso kids(k).FirstTokenIndex = i Then
                    sb.Append(" ").Append(R(kids(k))).Append(" ")
                    i = kids(k).LastTokenIndex + 1
                    k += 1
                    Continue While
                End If
                If Not Masked.Contains(i) Then
                    Dim t = toks(i)
                    Select Case t.TokenType
                        Case TSqlTokenType.SingleLineComment, TSqlTokenType.MultilineComment : sb.Append(" ")
                        Case TSqlTokenType.Semicolon : sb.Append(" ")
                        Case Else : sb.Append(t.Text)
                    End Select
                End If
                i += 1
            End While
            Return sb.ToString()
        End Function

        Public Function RawText(f As TSqlFragment) As String
            Dim sb As New StringBuilder
            For i = f.FirstTokenIndex To f.LastTokenIndex
                sb.Append(f.ScriptTokenStream(i).Text)
            Next
            Return sb.ToString()
        End Function

        Public Sub MaskRange(first As Integer, last As Integer)
            For i = first To last
                Masked.Add(i)
            Next
        End Sub

        ' ---------------- dispatcher ----------------

        Public Function R(f As TSqlFragment) As String
            If f Is Nothing Then Return ""
            Dim ov As String = Nothing
            If OverrideMap.TryGetValue(f, ov) Then Return ov
            Select Case True
                Case TypeOf f Is QuerySpecification : Return RQuerySpec(DirectCast(f, QuerySpecification))
                Case TypeOf f Is QueryParenthesisExpression
                    Return "SELECT * FROM (" & R(DirectCast(f, QueryParenthesisExpression).QueryExpression) & ")"
                Case TypeOf f Is BinaryQueryExpression
                    Dim bq = DirectCast(f, BinaryQueryExpression)
                    Dim op = bq.BinaryQueryExpressionType.ToString().ToUpperInvariant() & If(bq.All, " ALL", "")
                    Dim txt = Branch(bq.FirstQueryExpression) & " " & op & " " & Branch(bq.SecondQueryExpression)
                    If bq.OrderByClause IsNot Nothing Then txt &= " " & R(bq.OrderByClause)
                    Return txt
                Case TypeOf f Is SelectScalarExpression
                    Dim se = DirectCast(f, SelectScalarExpression)
                    Dim txt = R(se.Expression)
                    If se.ColumnName IsNot Nothing Then txt &= " AS " & Q(se.ColumnName.Value)
                    Return txt
                Case TypeOf f Is SelectSetVariable
                    Return R(DirectCast(f, SelectSetVariable).Expression)
                Case TypeOf f Is NamedTableReference
                    Dim nt = DirectCast(f, NamedTableReference)
                    Dim txt = TableSql(nt.SchemaObject)
                    If nt.Alias IsNot Nothing Then txt &= " AS " & Q(nt.Alias.Value)
                    Return txt
                Case TypeOf f Is VariableTableReference
                    Dim vt = DirectCast(f, VariableTableReference)
                    Dim ti = Ctx.TableVar(vt.Variable.Name)
                    Return Q(ti.SqlName) & If(vt.Alias IsNot Nothing, " AS " & Q(vt.Alias.Value), "")
                Case TypeOf f Is SchemaObjectFunctionTableReference
                    Dim ft = DirectCast(f, SchemaObjectFunctionTableReference)
                    Dim ti = Interpreter.TableFunction(ft, Ctx, Me)
                    Return Q(ti.SqlName) & If(ft.Alias IsNot Nothing, " AS " & Q(ft.Alias.Value), "")
                Case TypeOf f Is SchemaObjectName
                    Return TableSql(DirectCast(f, SchemaObjectName))
                Case TypeOf f Is ColumnReferenceExpression : Return RColumn(DirectCast(f, ColumnReferenceExpression))
                Case TypeOf f Is Identifier : Return Q(DirectCast(f, Identifier).Value)
                Case TypeOf f Is StringLiteral : Return Lit(DirectCast(f, StringLiteral).Value)
                Case TypeOf f Is NullLiteral : Return "NULL"
                Case TypeOf f Is MoneyLiteral : Return DirectCast(f, MoneyLiteral).Value.Replace("$", "")
                Case TypeOf f Is BinaryLiteral
                    Dim v = DirectCast(f, BinaryLiteral).Value
                    If v.StartsWith("0x", StringComparison.OrdinalIgnoreCase) Then v = v.Substring(2)
                    If v.Length Mod 2 = 1 Then v = "0" & v
                    Return "X'" & v & "'"
                Case TypeOf f Is IntegerLiteral, TypeOf f Is NumericLiteral, TypeOf f Is RealLiteral
                    Return DirectCast(f, Literal).Value
                Case TypeOf f Is VariableReference : Return RVar(DirectCast(f, VariableReference).Name)
                Case TypeOf f Is GlobalVariableExpression : Return RGlobal(DirectCast(f, GlobalVariableExpression).Name)
                Case TypeOf f Is FunctionCall : Return RFunction(DirectCast(f, FunctionCall))
                Case TypeOf f Is LeftFunctionCall
                    Dim p = DirectCast(f, LeftFunctionCall).Parameters
                    Return "tsql_left(" & R(p(0)) & ", " & R(p(1)) & ")"
                Case TypeOf f Is RightFunctionCall
                    Dim p = DirectCast(f, RightFunctionCall).Parameters
                    Return "tsql_right(" & R(p(0)) & ", " & R(p(1)) & ")"
                Case TypeOf f Is CastCall
                    Dim c = DirectCast(f, CastCall)
                    Return CastSql(R(c.Parameter), TType.FromRef(c.DataType, True), TypeOfExpr(c.Parameter), -1)
                Case TypeOf f Is TryCastCall
                    Dim c = DirectCast(f, TryCastCall)
                    Return CastSql(R(c.Parameter), TType.FromRef(c.DataType, True), TypeOfExpr(c.Parameter), -1)
                Case TypeOf f Is ConvertCall
                    Dim c = DirectCast(f, ConvertCall)
                    Dim style = -1
                    If c.Style IsNot Nothing AndAlso TypeOf c.Style Is IntegerLiteral Then style = CInt(DirectCast(c.Style, IntegerLiteral).Value)
                    Return CastSql(R(c.Parameter), TType.FromRef(c.DataType, True), TypeOfExpr(c.Parameter), style)
                Case TypeOf f Is TryConvertCall
                    Dim c = DirectCast(f, TryConvertCall)
                    Dim style = -1
                    If c.Style IsNot Nothing AndAlso TypeOf c.Style Is IntegerLiteral Then style = CInt(DirectCast(c.Style, IntegerLiteral).Value)
                    Return CastSql(R(c.Parameter), TType.FromRef(c.DataType, True), TypeOfExpr(c.Parameter), style)
                Case TypeOf f Is ParameterlessCall
                    Dim pc = DirectCast(f, ParameterlessCall)
                    If pc.ParameterlessCallType = ParameterlessCallType.CurrentTimestamp Then Return "tsql_getdate()"
                    Return "'dbo'"
                Case TypeOf f Is IIfCall
                    Dim c = DirectCast(f, IIfCall)
                    Return "(CASE WHEN " & R(c.Predicate) & " THEN " & R(c.ThenExpression) & " ELSE " & R(c.ElseExpression) & " END)"
                Case TypeOf f Is CoalesceExpression
                    Dim c = DirectCast(f, CoalesceExpression)
                    If c.Expressions.Count = 1 Then Return R(c.Expressions(0))
                    Return "coalesce(" & String.Join(", ", c.Expressions.Select(Function(x) R(x))) & ")"
                Case TypeOf f Is NullIfExpression
                    Dim c = DirectCast(f, NullIfExpression)
                    Return "nullif(" & R(c.FirstExpression) & ", " & R(c.SecondExpression) & ")"
                Case TypeOf f Is BinaryExpression : Return RBinary(DirectCast(f, BinaryExpression))
                Case TypeOf f Is BooleanComparisonExpression : Return RComparison(DirectCast(f, BooleanComparisonExpression))
                Case TypeOf f Is BooleanTernaryExpression
                    Dim b = DirectCast(f, BooleanTernaryExpression)
                    Dim t0 = TypeOfExpr(b.FirstExpression)
                    Dim a0 = R(b.FirstExpression)
                    Dim a1 = Coerce(R(b.SecondExpression), TypeOfExpr(b.SecondExpression), t0)
                    Dim a2 = Coerce(R(b.ThirdExpression), TypeOfExpr(b.ThirdExpression), t0)
                    Dim tx = TypeOfExpr(b.SecondExpression)
                    If (t0 Is Nothing OrElse Not t0.IsDate) AndAlso tx IsNot Nothing AndAlso tx.IsDate Then
                        a0 = Coerce(a0, t0, tx) : a1 = R(b.SecondExpression) : a2 = Coerce(R(b.ThirdExpression), TypeOfExpr(b.ThirdExpression), tx)
                    End If
                    If t0 IsNot Nothing AndAlso t0.IsDate Then
                        Dim t1 = TypeOfExpr(b.SecondExpression)
                        If t1 IsNot Nothing AndAlso t1.IsDate AndAlso t1.Cat <> t0.Cat Then
                            a0 = "tsql_conv(" & a0 & ", 'datetime', 0, 0, 0)"
                            a1 = "tsql_conv(" & a1 & ", 'datetime', 0, 0, 0)"
                            a2 = "tsql_conv(" & a2 & ", 'datetime', 0, 0, 0)"
                        End If
                    End If
                    Dim op = If(b.TernaryExpressionType = BooleanTernaryExpressionType.NotBetween, " NOT BETWEEN ", " BETWEEN ")
                    Return a0 & op & a1 & " AND " & a2
                Case TypeOf f Is InPredicate
                    Dim ip = DirectCast(f, InPredicate)
                    If ip.Subquery IsNot Nothing Then Return Generic(f)
                    Dim t0 = TypeOfExpr(ip.Expression)
                    Return R(ip.Expression) & If(ip.NotDefined, " NOT IN (", " IN (") &
                        String.Join(", ", ip.Values.Select(Function(v) Coerce(R(v), TypeOfExpr(v), t0))) & ")"
                Case TypeOf f Is LikePredicate
                    Dim lp = DirectCast(f, LikePredicate)
                    Dim txt = "tsql_like(" & R(lp.FirstExpression) & ", " & R(lp.SecondExpression) & If(lp.EscapeExpression IsNot Nothing, ", " & R(lp.EscapeExpression), "") & ")"
                    Return If(lp.NotDefined, "NOT ", "") & txt
                Case TypeOf f Is ExistsPredicate
                    Return "EXISTS (" & R(DirectCast(f, ExistsPredicate).Subquery.QueryExpression) & ")"
                Case TypeOf f Is BooleanNotExpression
                    Return "NOT (" & R(DirectCast(f, BooleanNotExpression).Expression) & ")"
                Case TypeOf f Is BooleanIsNullExpression
                    Dim bn = DirectCast(f, BooleanIsNullExpression)
                    Return "(" & R(bn.Expression) & If(bn.IsNot, " IS NOT NULL)", " IS NULL)")
                Case TypeOf f Is BooleanParenthesisExpression
                    Return "(" & R(DirectCast(f, BooleanParenthesisExpression).Expression) & ")"
                Case TypeOf f Is ParenthesisExpression
                    Return "(" & R(DirectCast(f, ParenthesisExpression).Expression) & ")"
                Case TypeOf f Is ScalarSubquery
                    Return "(" & R(DirectCast(f, ScalarSubquery).QueryExpression) & ")"
                Case TypeOf f Is BooleanBinaryExpression
                    Dim bb = DirectCast(f, BooleanBinaryExpression)
                    Return R(bb.FirstExpression) & If(bb.BinaryExpressionType = BooleanBinaryExpressionType.And, " AND ", " OR ") & R(bb.SecondExpression)
                Case TypeOf f Is OffsetClause
                    Dim oc = DirectCast(f, OffsetClause)
                    Return " LIMIT " & If(oc.FetchExpression Is Nothing, "-1", R(oc.FetchExpression)) & " OFFSET " & R(oc.OffsetExpression)
                Case TypeOf f Is TopRowFilter : Return ""
                Case TypeOf f Is TableHint : Return ""
                Case TypeOf f Is OptimizerHint : Return ""
            End Select
            Return Generic(f)
        End Function

        ' ---------------- pieces ----------------

        Private Function Branch(q As QueryExpression) As String
            Dim qs = TryCast(q, QuerySpecification)
            If qs IsNot Nothing AndAlso (qs.TopRowFilter IsNot Nothing OrElse qs.OrderByClause IsNot Nothing) Then Return "SELECT * FROM (" & R(q) & ")"
            If TypeOf q Is QueryParenthesisExpression Then Return "SELECT * FROM (" & R(DirectCast(q, QueryParenthesisExpression).QueryExpression) & ")"
            Return R(q)
        End Function

        Private Function RQuerySpec(qs As QuerySpecification) As String
            PushScope(qs.FromClause)
            Try
                Dim txt = Generic(qs)
                If qs.TopRowFilter IsNot Nothing Then
                    If qs.OffsetClause Is Nothing Then txt &= " LIMIT " & R(qs.TopRowFilter.Expression)
                End If
                Return txt
            Finally
                PopScope()
            End Try
        End Function

        Public Sub RegisterCtes(w As WithCtesAndXmlNamespaces)
            If w Is Nothing Then Return
            For Each cte In w.CommonTableExpressions
                Dim ti As New TableInfo With {.Name = cte.ExpressionName.Value, .SqlName = cte.ExpressionName.Value}
                Dim cols = InferColumns(cte.QueryExpression)
                For i = 0 To cols.Count - 1
                    Dim cn = If(cte.Columns IsNot Nothing AndAlso i < cte.Columns.Count, cte.Columns(i).Value, cols(i).Name)
                    ti.Columns.Add(New ColumnInfo With {.Name = cn, .Type = cols(i).Type})
                Next
                Ctes(ti.Name) = ti
            Next
        End Sub

        Public Function TableSql(n As SchemaObjectName) As String
            Dim name = n.BaseIdentifier.Value
            If Ctes.ContainsKey(name) Then Return Q(name)
            Dim ti = S.FindTable(name)
            If ti IsNot Nothing Then Return Q(ti.SqlName)
            Return Q(name)
        End Function

        Private Function RColumn(c As ColumnReferenceExpression) As String
            If c.ColumnType = ColumnType.Wildcard Then
                If c.MultiPartIdentifier Is Nothing Then Return "*"
                Return Q(c.MultiPartIdentifier.Identifiers.Last().Value) & ".*"
            End If
            If c.MultiPartIdentifier Is Nothing Then Return "rowid"
            Dim ids = c.MultiPartIdentifier.Identifiers
            Dim col = ids(ids.Count - 1).Value
            If c.ColumnType = ColumnType.IdentityCol Then Return "rowid"
            If ids.Count >= 2 Then
                Dim qual = ids(ids.Count - 2).Value
                Dim st = FindScopeTable(qual)
                If st IsNot Nothing AndAlso st.AliasName Is Nothing Then qual = st.Table.SqlName
                Return Q(qual) & "." & Q(col)
            End If
            Return Q(col)
        End Function

        Public Function RVar(name As String) As String
            Dim n = name.TrimStart("@"c)
            If Ctx.GetVar(name) Is Nothing Then
                Throw New SqlErrorException(137, "Must declare the scalar variable """ & name & """.")
            End If
            UsedVars.Add(n)
            Return "@" & n.ToLowerInvariant()
        End Function

        Private Function RGlobal(name As String) As String
            Select Case name.ToUpperInvariant()
                Case "@@ROWCOUNT" : Return Ctx.RowCount.ToString()
                Case "@@IDENTITY" : Return "tsql_scope_identity()"
                Case "@@ERROR" : Return "0"
                Case "@@TRANCOUNT" : Return S.TranCount.ToString()
                Case "@@SPID" : Return "52"
                Case "@@VERSION" : Return "'Microsoft SQL Server 2019 (RTM) - 15.0.2000.5 (X64)'"
                Case "@@SERVERNAME" : Return "'localhost'"
                Case "@@FETCH_STATUS" : Return "-1"
                Case "@@DATEFIRST" : Return "7"
                Case "@@LANGUAGE" : Return "'us_english'"
            End Select
            Return "NULL"
        End Function

        Public Function CastSql(expr As String, target As TType, src As TType, style As Integer) As String
            Return "tsql_cast(" & expr & ", " & Lit(target.Name) & ", " & target.Length & ", " & target.Precision & ", " & target.Scale & ", " & style & ", " &
                Lit(If(src Is Nothing, "", src.Name & If(src.Cat = "num", ":" & src.Scale, ""))) & ")"
        End Function

        ''' <summary>Wraps a stored value conversion to a column's type.</summary>
        Public Function ConvSql(expr As String, target As TType, src As TType) As String
            If target Is Nothing Then Return expr
            Select Case target.Cat
                Case "text"
                    If src IsNot Nothing AndAlso (src.IsDate OrElse src.IsNum) Then expr = CastSql(expr, New TType(target.Name, -1), src, -1)
                    If target.Length > 0 AndAlso (src Is Nothing OrElse src.Length < 0 OrElse src.Length > target.Length OrElse Not src.IsText) Then Return "tsql_text(" & expr & ", " & target.Length & ")"
                    Return expr
                Case "bin"
                    Return expr
            End Select
            Return "tsql_conv(" & expr & ", " & Lit(target.Name) & ", " & target.Length & ", " & target.Precision & ", " & target.Scale & ")"
        End Function

        ''' <summary>Makes an operand comparable with the other side's type (as SQL Server's implicit conversion would).</summary>
        Public Function Coerce(expr As String, own As TType, other As TType) As String
            If other Is Nothing Then Return expr
            If other.IsDate Then
                If own Is Nothing OrElse Not own.IsDate Then Return "tsql_conv(" & expr & ", " & Lit(other.Name) & ", 0, 0, 0)"
                Return expr
            End If
            If other.IsNum AndAlso own IsNot Nothing AndAlso own.IsText Then Return "tsql_num(" & expr & ", " & Lit(other.Name) & ")"
            Return expr
        End Function

        Private Function RComparison(b As BooleanComparisonExpression) As String
            Dim ta = TypeOfExpr(b.FirstExpression), tb = TypeOfExpr(b.SecondExpression)
            Dim a = R(b.FirstExpression), c = R(b.SecondExpression)
            Dim op As String
            Select Case b.ComparisonType
                Case BooleanComparisonType.Equals : op = " = "
                Case BooleanComparisonType.GreaterThan : op = " > "
                Case BooleanComparisonType.LessThan : op = " < "
                Case BooleanComparisonType.GreaterThanOrEqualTo : op = " >= "
                Case BooleanComparisonType.LessThanOrEqualTo : op = " <= "
                Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : op = " <> "
                Case BooleanComparisonType.NotLessThan : op = " >= "
                Case BooleanComparisonType.NotGreaterThan : op = " <= "
                Case Else : op = " = "
            End Select
            If ta IsNot Nothing AndAlso tb IsNot Nothing AndAlso ta.IsDate AndAlso tb.IsDate AndAlso ta.Cat <> tb.Cat Then
                If ta.Cat <> "datetime" Then a = "tsql_conv(" & a & ", 'datetime', 0, 0, 0)"
                If tb.Cat <> "datetime" Then c = "tsql_conv(" & c & ", 'datetime', 0, 0, 0)"
                Return a & op & c
            End If
            a = Coerce(a, ta, tb)
            c = Coerce(c, tb, ta)
            If ta IsNot Nothing AndAlso tb IsNot Nothing AndAlso ta.IsText AndAlso tb.IsText Then c = "(" & c & ") COLLATE TSQL"
            Return a & op & c
        End Function

        Private Function IsNumType(t As TType) As Boolean
            Return t IsNot Nothing AndAlso t.IsNum
        End Function

        Private Function RBinary(b As BinaryExpression) As String
            Dim ta = TypeOfExpr(b.FirstExpression), tb = TypeOfExpr(b.SecondExpression)
            Dim a = R(b.FirstExpression), c = R(b.SecondExpression)
            Select Case b.BinaryExpressionType
                Case BinaryExpressionType.Add
                    If ta IsNot Nothing AndAlso ta.IsDate AndAlso (tb Is Nothing OrElse Not tb.IsText) AndAlso Not (tb IsNot Nothing AndAlso tb.IsDate) Then
                        Return "tsql_dateadd('day', " & c & ", " & a & ")"
                    End If
                    If tb IsNot Nothing AndAlso tb.IsDate AndAlso IsNumType(ta) Then Return "tsql_dateadd('day', " & a & ", " & c & ")"
                    If IsNumType(ta) OrElse IsNumType(tb) Then
                        If ta IsNot Nothing AndAlso ta.IsText Then a = "tsql_num(" & a & ", " & Lit(If(IsNumType(tb), tb.Name, "numeric")) & ")"
                        If tb IsNot Nothing AndAlso tb.IsText Then c = "tsql_num(" & c & ", " & Lit(If(IsNumType(ta), ta.Name, "numeric")) & ")"
                        Return "(" & a & " + " & c & ")"
                    End If
                    If ta IsNot Nothing AndAlso tb IsNot Nothing AndAlso ta.IsText AndAlso tb.IsText Then Return "(" & a & " || " & c & ")"
                    Return "tsql_add(" & a & ", " & c & ")"
                Case BinaryExpressionType.Subtract
                    If ta IsNot Nothing AndAlso ta.IsDate AndAlso IsNumType(tb) Then Return "tsql_dateadd('day', -(" & c & "), " & a & ")"
                    If ta IsNot Nothing AndAlso ta.IsText Then a = "tsql_num(" & a & ", " & Lit(If(IsNumType(tb), tb.Name, "numeric")) & ")"
                    If tb IsNot Nothing AndAlso tb.IsText Then c = "tsql_num(" & c & ", " & Lit(If(IsNumType(ta), ta.Name, "numeric")) & ")"
                    Return "(" & a & " - " & c & ")"
                Case BinaryExpressionType.Multiply
                    Return "(" & a & " * " & c & ")"
                Case BinaryExpressionType.Divide
                    Return "tsql_div(" & a & ", " & c & ")"
                Case BinaryExpressionType.Modulo
                    Return "(" & a & " % " & c & ")"
                Case BinaryExpressionType.BitwiseAnd
                    Return "(" & a & " & " & c & ")"
                Case BinaryExpressionType.BitwiseOr
                    Return "(" & a & " | " & c & ")"
            End Select
            Return Generic(b)
        End Function

        Private Function DatePartName(e As ScalarExpression) As String
            If TypeOf e Is ColumnReferenceExpression Then
                Return Lit(DirectCast(e, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value)
            End If
            If TypeOf e Is StringLiteral OrElse TypeOf e Is IdentifierLiteral Then Return Lit(DirectCast(e, Literal).Value)
            Return R(e)
        End Function

        Private Function Args(fc As FunctionCall) As String
            Return String.Join(", ", fc.Parameters.Select(Function(p) R(p)))
        End Function

        Private Function RFunction(fc As FunctionCall) As String
            Dim n = fc.FunctionName.Value.ToUpperInvariant()
            Dim p = fc.Parameters
            Select Case n
                Case "ISNULL"
                    Dim t0 = TypeOfExpr(p(0))
                    Return "ifnull(" & R(p(0)) & ", " & ConvSql(R(p(1)), If(t0 IsNot Nothing AndAlso Not t0.IsText, t0, Nothing), TypeOfExpr(p(1))) & ")"
                Case "GETDATE", "SYSDATETIME", "CURRENT_TIMESTAMP", "SYSDATETIMEOFFSET" : Return "tsql_getdate()"
                Case "GETUTCDATE", "SYSUTCDATETIME" : Return "tsql_getutcdate()"
                Case "DATEDIFF", "DATEDIFF_BIG" : Return "tsql_datediff(" & DatePartName(p(0)) & ", " & R(p(1)) & ", " & R(p(2)) & ")"
                Case "DATEADD" : Return "tsql_dateadd(" & DatePartName(p(0)) & ", " & R(p(1)) & ", " & R(p(2)) & ")"
                Case "DATEPART" : Return "tsql_datepart(" & DatePartName(p(0)) & ", " & R(p(1)) & ")"
                Case "DATENAME" : Return "tsql_datename(" & DatePartName(p(0)) & ", " & R(p(1)) & ")"
                Case "YEAR", "MONTH", "DAY" : Return "tsql_datepart('" & n.ToLowerInvariant() & "', " & R(p(0)) & ")"
                Case "EOMONTH" : Return "tsql_eomonth(" & R(p(0)) & ")"
                Case "LEN" : Return "tsql_len(" & R(p(0)) & ")"
                Case "DATALENGTH"
                    Dim t0 = TypeOfExpr(p(0))
                    If t0 IsNot Nothing AndAlso t0.IsText AndAlso t0.Name.StartsWith("n") Then Return "(length(" & R(p(0)) & ") * 2)"
                    If t0 IsNot Nothing AndAlso (t0.Name = "char" OrElse t0.Name = "varchar" OrElse t0.Name = "text") Then Return "length(CAST(" & R(p(0)) & " AS BLOB))"
                    Return "length(" & R(p(0)) & ")"
                Case "CHARINDEX" : Return "tsql_charindex(" & Args(fc) & ")"
                Case "PATINDEX" : Return "tsql_patindex(" & Args(fc) & ")"
                Case "SUBSTRING" : Return "tsql_substring(" & Args(fc) & ")"
                Case "LEFT" : Return "tsql_left(" & Args(fc) & ")"
                Case "RIGHT" : Return "tsql_right(" & Args(fc) & ")"
                Case "LTRIM" : Return "ltrim(" & R(p(0)) & If(p.Count > 1, ", " & R(p(1)), "") & ")"
                Case "RTRIM" : Return "rtrim(" & R(p(0)) & If(p.Count > 1, ", " & R(p(1)), "") & ")"
                Case "TRIM" : Return "trim(" & R(p(0)) & ")"
                Case "UPPER" : Return "tsql_upper(" & R(p(0)) & ")"
                Case "LOWER" : Return "tsql_lower(" & R(p(0)) & ")"
                Case "REPLACE" : Return "tsql_replace(" & Args(fc) & ")"
                Case "REPLICATE" : Return "tsql_replicate(" & Args(fc) & ")"
                Case "SPACE" : Return "tsql_replicate(' ', " & R(p(0)) & ")"
                Case "REVERSE" : Return "tsql_reverse(" & R(p(0)) & ")"
                Case "STUFF" : Return "tsql_stuff(" & Args(fc) & ")"
                Case "STR" : Return "tsql_str(" & Args(fc) & ")"
                Case "CONCAT" : Return "tsql_concat(" & Args(fc) & ")"
                Case "CHAR", "NCHAR" : Return "char(" & R(p(0)) & ")"
                Case "ASCII", "UNICODE" : Return "unicode(" & R(p(0)) & ")"
                Case "ROUND" : Return "tsql_round(" & Args(fc) & ")"
                Case "CEILING" : Return "tsql_ceiling(" & R(p(0)) & ")"
                Case "FLOOR" : Return "tsql_floor(" & R(p(0)) & ")"
                Case "ABS" : Return "abs(" & R(p(0)) & ")"
                Case "SIGN" : Return "sign(" & R(p(0)) & ")"
                Case "POWER" : Return "tsql_power(" & Args(fc) & ")"
                Case "SQRT" : Return "tsql_power(" & R(p(0)) & ", 0.5)"
                Case "ISNUMERIC" : Return "tsql_isnumeric(" & R(p(0)) & ")"
                Case "ISDATE" : Return "tsql_isdate(" & R(p(0)) & ")"
                Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return "tsql_scope_identity()"
                Case "NEWID" : Return "tsql_newid()"
                Case "USER_NAME", "SUSER_NAME", "SUSER_SNAME", "CURRENT_USER", "SYSTEM_USER" : Return "'dbo'"
                Case "DB_NAME" : Return Lit(S.Database)
                Case "ERROR_NUMBER" : Return Ctx.ErrNumber.ToString()
                Case "ERROR_MESSAGE" : Return Lit(Ctx.ErrMessage)
                Case "ERROR_SEVERITY" : Return If(Ctx.ErrNumber = 0, "NULL", "16")
                Case "ERROR_STATE" : Return If(Ctx.ErrNumber = 0, "NULL", "1")
                Case "ERROR_LINE" : Return "1"
                Case "ERROR_PROCEDURE" : Return Lit(Ctx.ProcName)
                Case "OBJECT_ID" : Return "tsql_object_id(" & R(p(0)) & ")"
                Case "COUNT", "COUNT_BIG"
                    If fc.UniqueRowFilter = UniqueRowFilter.Distinct Then Return "count(DISTINCT " & Args(fc) & ")"
                    Return "count(" & Args(fc) & ")"
                Case "SUM", "AVG", "MIN", "MAX"
                    Dim inner = Args(fc)
                    Dim t0 = TypeOfExpr(p(0))
                    If n <> "MIN" AndAlso n <> "MAX" AndAlso t0 IsNot Nothing AndAlso t0.IsText Then inner = "tsql_num(" & inner & ")"
                    If fc.UniqueRowFilter = UniqueRowFilter.Distinct Then inner = "DISTINCT " & inner
                    If fc.OverClause IsNot Nothing Then Return Generic(fc)
                    Return n.ToLowerInvariant() & "(" & inner & ")"
            End Select
            Dim kind As String = Nothing
            If S.ProcBody(fc.FunctionName.Value, kind) IsNot Nothing AndAlso kind = "FN" Then
                Return "tsql_udf(" & Lit(fc.FunctionName.Value) & If(p.Count > 0, ", " & Args(fc), "") & ")"
            End If
            Return Generic(fc)
        End Function

        ' ---------------- scopes and typing ----------------

        Public Sub PushScope(from As FromClause)
            Dim l As New List(Of ScopeTable)
            If from IsNot Nothing Then
                For Each tr In from.TableReferences
                    AddRefs(tr, l)
                Next
            End If
            Scopes.Add(l)
        End Sub

        Public Sub PushTable(ti As TableInfo, aliasName As String)
            Scopes.Add(New List(Of ScopeTable) From {New ScopeTable With {.Table = ti, .AliasName = aliasName}})
        End Sub

        Public Sub PopScope()
            Scopes.RemoveAt(Scopes.Count - 1)
        End Sub

        Private Sub AddRefs(tr As TableReference, l As List(Of ScopeTable))
            Select Case True
                Case TypeOf tr Is NamedTableReference
                    Dim nt = DirectCast(tr, NamedTableReference)
                    Dim ti As TableInfo = Nothing
                    If Not Ctes.TryGetValue(nt.SchemaObject.BaseIdentifier.Value, ti) Then ti = S.FindTable(nt.SchemaObject.BaseIdentifier.Value)
                    If ti Is Nothing Then ti = New TableInfo With {.Name = nt.SchemaObject.BaseIdentifier.Value, .SqlName = nt.SchemaObject.BaseIdentifier.Value}
                    l.Add(New ScopeTable With {.Table = ti, .AliasName = If(nt.Alias Is Nothing, Nothing, nt.Alias.Value)})
                Case TypeOf tr Is JoinTableReference
                    Dim j = DirectCast(tr, JoinTableReference)
                    AddRefs(j.FirstTableReference, l)
                    AddRefs(j.SecondTableReference, l)
                Case TypeOf tr Is JoinParenthesisTableReference
                    AddRefs(DirectCast(tr, JoinParenthesisTableReference).Join, l)
                Case TypeOf tr Is QueryDerivedTable
                    Dim qd = DirectCast(tr, QueryDerivedTable)
                    Dim ti As New TableInfo With {.Name = qd.Alias.Value, .SqlName = qd.Alias.Value}
                    For Each oc In InferColumns(qd.QueryExpression)
                        ti.Columns.Add(New ColumnInfo With {.Name = oc.Name, .Type = oc.Type})
                    Next
                    l.Add(New ScopeTable With {.Table = ti, .AliasName = qd.Alias.Value})
                Case TypeOf tr Is VariableTableReference
                    Dim vt = DirectCast(tr, VariableTableReference)
                    l.Add(New ScopeTable With {.Table = Ctx.TableVar(vt.Variable.Name), .AliasName = If(vt.Alias Is Nothing, vt.Variable.Name, vt.Alias.Value)})
                Case TypeOf tr Is SchemaObjectFunctionTableReference
                    Dim ft = DirectCast(tr, SchemaObjectFunctionTableReference)
                    Dim ti = Interpreter.TableFunction(ft, Ctx, Me)
                    l.Add(New ScopeTable With {.Table = ti, .AliasName = If(ft.Alias Is Nothing, ft.SchemaObject.BaseIdentifier.Value, ft.Alias.Value)})
            End Select
        End Sub

        Private Function FindScopeTable(qual As String) As ScopeTable
            For i = Scopes.Count - 1 To 0 Step -1
                For Each st In Scopes(i)
                    If st.AliasName IsNot Nothing Then
                        If String.Equals(st.AliasName, qual, StringComparison.OrdinalIgnoreCase) Then Return st
                    ElseIf String.Equals(st.Table.Name, qual, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(st.Table.SqlName, qual, StringComparison.OrdinalIgnoreCase) Then
                        Return st
                    End If
                Next
            Next
            Return Nothing
        End Function

        Public Function ColumnTypeOf(c As ColumnReferenceExpression) As TType
            If c.MultiPartIdentifier Is Nothing Then Return Nothing
            Dim ids = c.MultiPartIdentifier.Identifiers
            Dim col = ids(ids.Count - 1).Value
            If ids.Count >= 2 Then
                Dim st = FindScopeTable(ids(ids.Count - 2).Value)
                If st Is Nothing Then Return Nothing
                Dim ci = st.Table.Col(col)
                Return If(ci Is Nothing, Nothing, ci.Type)
            End If
            For i = Scopes.Count - 1 To 0 Step -1
                For Each st In Scopes(i)
                    Dim ci = st.Table.Col(col)
                    If ci IsNot Nothing Then Return ci.Type
                Next
            Next
            Return Nothing
        End Function

        Private Shared Function NumRank(t As TType) As Integer
            Select Case t.Name
                Case "float" : Return 10
                Case "real" : Return 9
                Case "money" : Return 8
                Case "smallmoney" : Return 7
                Case "decimal", "numeric" : Return 6
                Case "bigint" : Return 5
                Case "int" : Return 4
                Case "smallint" : Return 3
                Case "tinyint" : Return 2
                Case "bit" : Return 1
            End Select
            Return 0
        End Function

        Public Function TypeOfExpr(e As ScalarExpression) As TType
            If e Is Nothing Then Return Nothing
            Select Case True
                Case TypeOf e Is ColumnReferenceExpression : Return ColumnTypeOf(DirectCast(e, ColumnReferenceExpression))
                Case TypeOf e Is IntegerLiteral
                    Dim v = DirectCast(e, IntegerLiteral).Value
                    Return New TType(If(v.Length > 9, "bigint", "int"))
                Case TypeOf e Is NumericLiteral
                    Dim v = DirectCast(e, NumericLiteral).Value
                    Dim dot = v.IndexOf("."c)
                    Dim sc = If(dot < 0, 0, v.Length - dot - 1)
                    Return New TType("numeric", -1, Math.Max(v.Replace(".", "").TrimStart("-"c).Length, sc + 1), sc)
                Case TypeOf e Is RealLiteral : Return New TType("float")
                Case TypeOf e Is MoneyLiteral : Return New TType("money", -1, 19, 4)
                Case TypeOf e Is StringLiteral
                    Dim sl = DirectCast(e, StringLiteral)
                    Return New TType(If(sl.IsNational, "nvarchar", "varchar"), Math.Max(1, sl.Value.Length))
                Case TypeOf e Is BinaryLiteral : Return New TType("varbinary", -1)
                Case TypeOf e Is NullLiteral : Return Nothing
                Case TypeOf e Is VariableReference
                    Dim v = Ctx.GetVar(DirectCast(e, VariableReference).Name)
                    Return If(v Is Nothing, Nothing, v.Type)
                Case TypeOf e Is GlobalVariableExpression
                    Dim n = DirectCast(e, GlobalVariableExpression).Name.ToUpperInvariant()
                    If n = "@@IDENTITY" Then Return New TType("numeric", -1, 38, 0)
                    If n = "@@VERSION" OrElse n = "@@SERVERNAME" OrElse n = "@@LANGUAGE" Then Return New TType("nvarchar", 128)
                    Return New TType("int")
                Case TypeOf e Is ParenthesisExpression : Return TypeOfExpr(DirectCast(e, ParenthesisExpression).Expression)
                Case TypeOf e Is UnaryExpression : Return TypeOfExpr(DirectCast(e, UnaryExpression).Expression)
                Case TypeOf e Is BinaryExpression
                    Dim b = DirectCast(e, BinaryExpression)
                    Dim ta = TypeOfExpr(b.FirstExpression), tb = TypeOfExpr(b.SecondExpression)
                    If ta Is Nothing Then Return tb
                    If tb Is Nothing Then Return ta
                    If b.BinaryExpressionType = BinaryExpressionType.Add OrElse b.BinaryExpressionType = BinaryExpressionType.Subtract Then
                        If ta.IsDate Then Return New TType("datetime")
                        If tb.IsDate AndAlso Not ta.IsText Then Return New TType("datetime")
                        If ta.IsText AndAlso tb.IsText Then
                            Dim nat = ta.Name.StartsWith("n") OrElse tb.Name.StartsWith("n")
                            Dim ln = If(ta.Length < 0 OrElse tb.Length < 0, -1, Math.Min(If(nat, 4000, 8000), ta.Length + tb.Length))
                            Return New TType(If(nat, "nvarchar", "varchar"), ln)
                        End If
                    End If
                    If ta.IsText Then Return tb
                    If tb.IsText Then Return ta
                    If Not ta.IsNum Then Return ta
                    If Not tb.IsNum Then Return tb
                    Dim hi = If(NumRank(ta) >= NumRank(tb), ta, tb)
                    If hi.Cat = "num" Then
                        Dim sc = Math.Max(If(ta.Cat = "num", ta.Scale, 0), If(tb.Cat = "num", tb.Scale, 0))
                        If b.BinaryExpressionType = BinaryExpressionType.Multiply Then sc = Math.Min(38, If(ta.Cat = "num", ta.Scale, 0) + If(tb.Cat = "num", tb.Scale, 0))
                        If b.BinaryExpressionType = BinaryExpressionType.Divide Then sc = Math.Max(6, sc)
                        Return New TType(If(hi.Name = "money", "money", "numeric"), -1, 38, sc)
                    End If
                    If hi.Name = "bit" Then Return New TType("int")
                    Return hi
                Case TypeOf e Is CastCall : Return TType.FromRef(DirectCast(e, CastCall).DataType, True)
                Case TypeOf e Is ConvertCall : Return TType.FromRef(DirectCast(e, ConvertCall).DataType, True)
                Case TypeOf e Is TryCastCall : Return TType.FromRef(DirectCast(e, TryCastCall).DataType, True)
                Case TypeOf e Is TryConvertCall : Return TType.FromRef(DirectCast(e, TryConvertCall).DataType, True)
                Case TypeOf e Is ParameterlessCall
                    If DirectCast(e, ParameterlessCall).ParameterlessCallType = ParameterlessCallType.CurrentTimestamp Then Return New TType("datetime")
                    Return New TType("nvarchar", 128)
                Case TypeOf e Is CoalesceExpression
                    For Each x In DirectCast(e, CoalesceExpression).Expressions
                        Dim t = TypeOfExpr(x)
                        If t IsNot Nothing Then Return t
                    Next
                    Return Nothing
                Case TypeOf e Is NullIfExpression : Return TypeOfExpr(DirectCast(e, NullIfExpression).FirstExpression)
                Case TypeOf e Is IIfCall
                    Dim c = DirectCast(e, IIfCall)
                    Return If(TypeOfExpr(c.ThenExpression), TypeOfExpr(c.ElseExpression))
                Case TypeOf e Is SearchedCaseExpression
                    Dim c = DirectCast(e, SearchedCaseExpression)
                    Return CaseType(c.WhenClauses.Select(Function(w) w.ThenExpression), c.ElseExpression)
                Case TypeOf e Is SimpleCaseExpression
                    Dim c = DirectCast(e, SimpleCaseExpression)
                    Return CaseType(c.WhenClauses.Select(Function(w) w.ThenExpression), c.ElseExpression)
                Case TypeOf e Is ScalarSubquery
                    Dim cols = InferColumns(DirectCast(e, ScalarSubquery).QueryExpression)
                    Return If(cols.Count > 0, cols(0).Type, Nothing)
                Case TypeOf e Is LeftFunctionCall
                    Return TextOf(TypeOfExpr(DirectCast(e, LeftFunctionCall).Parameters(0)))
                Case TypeOf e Is RightFunctionCall
                    Return TextOf(TypeOfExpr(DirectCast(e, RightFunctionCall).Parameters(0)))
                Case TypeOf e Is FunctionCall : Return FunctionType(DirectCast(e, FunctionCall))
            End Select
            Return Nothing
        End Function

        Private Function CaseType(thens As IEnumerable(Of ScalarExpression), els As ScalarExpression) As TType
            Dim best As TType = Nothing
            For Each x In thens.Concat({els})
                If x Is Nothing Then Continue For
                Dim t = TypeOfExpr(x)
                If t Is Nothing Then Continue For
                If best Is Nothing Then
                    best = t
                ElseIf t.IsNum AndAlso best.IsNum AndAlso NumRank(t) > NumRank(best) Then
                    best = t
                ElseIf t.IsNum AndAlso best.IsText Then
                    best = t
                ElseIf t.IsText AndAlso best.IsText AndAlso best.Length <> -1 AndAlso (t.Length = -1 OrElse t.Length > best.Length) Then
                    best = t
                End If
            Next
            Return best
        End Function

        Private Shared Function TextOf(t As TType) As TType
            If t IsNot Nothing AndAlso t.IsText Then Return t
            Return New TType("varchar", 8000)
        End Function

        Private Function FunctionType(fc As FunctionCall) As TType
            Dim n = fc.FunctionName.Value.ToUpperInvariant()
            Dim p = fc.Parameters
            Dim t0 As TType = If(p.Count > 0, TypeOfExpr(p(0)), Nothing)
            Select Case n
                Case "COUNT" : Return New TType("int")
                Case "COUNT_BIG", "DATEDIFF_BIG" : Return New TType("bigint")
                Case "SUM"
                    If t0 Is Nothing Then Return Nothing
                    Select Case t0.Cat
                        Case "int", "bit" : Return New TType(If(t0.Name = "bigint", "bigint", "int"))
                        Case "num" : Return If(t0.Name = "money" OrElse t0.Name = "smallmoney", New TType("money", -1, 19, 4), New TType("numeric", -1, 38, t0.Scale))
                        Case "text" : Return New TType("float")
                    End Select
                    Return t0
                Case "AVG"
                    If t0 Is Nothing Then Return Nothing
                    Select Case t0.Cat
                        Case "int", "bit" : Return New TType(If(t0.Name = "bigint", "bigint", "int"))
                        Case "num" : Return If(t0.Name = "money" OrElse t0.Name = "smallmoney", New TType("money", -1, 19, 4), New TType("numeric", -1, 38, Math.Max(6, CInt(t0.Scale))))
                        Case "text" : Return New TType("float")
                    End Select
                    Return t0
                Case "MIN", "MAX", "ABS", "ROUND", "SIGN" : Return t0
                Case "CEILING", "FLOOR"
                    If t0 IsNot Nothing AndAlso t0.Cat = "num" Then Return New TType("numeric", -1, t0.Precision, 0)
                    Return t0
                Case "ISNULL" : Return If(t0, If(p.Count > 1, TypeOfExpr(p(1)), Nothing))
                Case "ERROR_NUMBER", "ERROR_SEVERITY", "ERROR_STATE", "ERROR_LINE" : Return New TType("int")
                Case "ERROR_MESSAGE", "ERROR_PROCEDURE" : Return New TType("nvarchar", 4000)
                Case "LEN", "CHARINDEX", "PATINDEX", "DATEDIFF", "DATEPART", "YEAR", "MONTH", "DAY", "DATALENGTH", "ASCII", "UNICODE", "ISNUMERIC", "ISDATE", "OBJECT_ID"
                    Return New TType("int")
                Case "GETDATE", "GETUTCDATE", "SYSDATETIME", "SYSUTCDATETIME", "CURRENT_TIMESTAMP", "SYSDATETIMEOFFSET" : Return New TType("datetime")
                Case "DATEADD"
                    Dim t2 = If(p.Count > 2, TypeOfExpr(p(2)), Nothing)
                    If t2 IsNot Nothing AndAlso t2.IsDate Then Return t2
                    Return New TType("datetime")
                Case "EOMONTH" : Return New TType("date")
                Case "DATENAME" : Return New TType("nvarchar", 30)
                Case "SUBSTRING", "LTRIM", "RTRIM", "TRIM", "UPPER", "LOWER", "REPLACE", "REVERSE", "STUFF", "REPLICATE", "LEFT", "RIGHT"
                    Return TextOf(t0)
                Case "CONCAT" : Return New TType("nvarchar", 4000)
                Case "SPACE", "STR", "CHAR" : Return New TType("varchar", 8000)
                Case "NCHAR" : Return New TType("nchar", 1)
                Case "SCOPE_IDENTITY", "IDENT_CURRENT" : Return New TType("numeric", -1, 38, 0)
                Case "NEWID" : Return New TType("nvarchar", 36)
                Case "POWER", "SQRT", "EXP", "LOG", "LOG10", "PI", "RAND" : Return New TType("float")
                Case "USER_NAME", "SUSER_NAME", "SUSER_SNAME", "DB_NAME" : Return New TType("nvarchar", 128)
            End Select
            Dim kind As String = Nothing
            Dim body = S.ProcBody(fc.FunctionName.Value, kind)
            If body IsNot Nothing AndAlso kind = "FN" Then Return Interpreter.ScalarFunctionType(body)
            Return Nothing
        End Function

        ''' <summary>The columns a query returns, named and typed as SQL Server would.</summary>
        Public Function InferColumns(qe As QueryExpression) As List(Of OutCol)
            Dim res As New List(Of OutCol)
            Select Case True
                Case TypeOf qe Is QuerySpecification
                    Dim qs = DirectCast(qe, QuerySpecification)
                    PushScope(qs.FromClause)
                    Try
                        For Each el In qs.SelectElements
                            If TypeOf el Is SelectStarExpression Then
                                Dim st = DirectCast(el, SelectStarExpression)
                                Dim scope = Scopes(Scopes.Count - 1)
                                For Each t In scope
                                    If st.Qualifier IsNot Nothing Then
                                        Dim qn = st.Qualifier.Identifiers.Last().Value
                                        Dim nm = If(t.AliasName, t.Table.Name)
                                        If Not String.Equals(nm, qn, StringComparison.OrdinalIgnoreCase) AndAlso Not String.Equals(t.Table.SqlName, qn, StringComparison.OrdinalIgnoreCase) Then Continue For
                                    End If
                                    For Each c In t.Table.Columns
                                        res.Add(New OutCol With {.Name = c.Name, .Type = c.Type})
                                    Next
                                Next
                            ElseIf TypeOf el Is SelectScalarExpression Then
                                Dim se = DirectCast(el, SelectScalarExpression)
                                Dim name = ""
                                Dim inner = se.Expression
                                While TypeOf inner Is ParenthesisExpression
                                    inner = DirectCast(inner, ParenthesisExpression).Expression
                                End While
                                If se.ColumnName IsNot Nothing Then
                                    name = se.ColumnName.Value
                                ElseIf TypeOf inner Is ColumnReferenceExpression AndAlso DirectCast(inner, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                                    name = DirectCast(inner, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
                                End If
                                res.Add(New OutCol With {.Name = name, .Type = TypeOfExpr(se.Expression)})
                            ElseIf TypeOf el Is SelectSetVariable Then
                                Dim sv = DirectCast(el, SelectSetVariable)
                                res.Add(New OutCol With {.Name = sv.Variable.Name, .Type = TypeOfExpr(sv.Expression)})
                            End If
                        Next
                    Finally
                        PopScope()
                    End Try
                Case TypeOf qe Is BinaryQueryExpression
                    Dim bq = DirectCast(qe, BinaryQueryExpression)
                    res = InferColumns(bq.FirstQueryExpression)
                    Dim second = InferColumns(bq.SecondQueryExpression)
                    For i = 0 To Math.Min(res.Count, second.Count) - 1
                        If res(i).Type Is Nothing Then
                            res(i).Type = second(i).Type
                        ElseIf second(i).Type IsNot Nothing AndAlso res(i).Type.IsNum AndAlso second(i).Type.IsNum AndAlso NumRank(second(i).Type) > NumRank(res(i).Type) Then
                            res(i).Type = second(i).Type
                        ElseIf second(i).Type IsNot Nothing AndAlso res(i).Type.IsText AndAlso second(i).Type.IsText AndAlso res(i).Type.Length >= 0 AndAlso (second(i).Type.Length < 0 OrElse second(i).Type.Length > res(i).Type.Length) Then
                            res(i).Type = New TType(res(i).Type.Name, second(i).Type.Length)
                        End If
                    Next
                Case TypeOf qe Is QueryParenthesisExpression
                    res = InferColumns(DirectCast(qe, QueryParenthesisExpression).QueryExpression)
            End Select
            Return res
        End Function

    End Class

End Namespace
