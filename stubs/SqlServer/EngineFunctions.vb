' Part of the stand-in for Microsoft SQL Server: T-SQL built-in functions, collation and operators registered on SQLite.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

Namespace SqlServerStandIn

    Friend Module Functions

        Private Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Private Function Str(v As Object) As String
            If IsNull(v) Then Return Nothing
            If TypeOf v Is String Then Return DirectCast(v, String)
            If IsNumber(v) Then Return NumToText(v)
            If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(DirectCast(v, Byte()))
            Return Convert.ToString(v, Inv)
        End Function

        Private Function Int(v As Object) As Long
            Dim n = ToNumber(v, "int")
            If TypeOf n Is Double Then Return CLng(Math.Truncate(DirectCast(n, Double)))
            Return DirectCast(n, Long)
        End Function

        ''' <summary>Wraps an engine error so it crosses SQLite and is read back with its number.</summary>
        Private Function Guard(Of T)(f As Func(Of T)) As T
            Try
                Return f()
            Catch ex As SqlErrorException
                Throw New Exception("§" & ex.Number & "§" & ex.Message & "§")
            End Try
        End Function

        Private ReadOnly LikeCache As New System.Collections.Concurrent.ConcurrentDictionary(Of String, Regex)

        Private Function LikeRegex(pattern As String, esc As String) As Regex
            Dim key = pattern & ChrW(0) & esc
            Dim rx As Regex = Nothing
            If LikeCache.TryGetValue(key, rx) Then Return rx
            Dim sb As New StringBuilder("^")
            Dim i = 0
            While i < pattern.Length
                Dim c = pattern(i)
                If esc IsNot Nothing AndAlso esc.Length > 0 AndAlso c = esc(0) AndAlso i + 1 < pattern.Length Then
                    sb.Append(Regex.Escape(pattern(i + 1).ToString()))
                    i += 2
                    Continue While
                End If
                Select Case c
                    Case "%"c : sb.Append(".*")
                    Case "_"c : sb.Append(".")
                    Case "["c
                        Dim j = pattern.IndexOf("]"c, i + 1)
                        If j < 0 Then
                            sb.Append("\[")
                        Else
                            Dim body = pattern.Substring(i + 1, j - i - 1)
                            If body.StartsWith("^") Then
                                sb.Append("[^" & body.Substring(1).Replace("\", "\\") & "]")
                            Else
                                sb.Append("[" & body.Replace("\", "\\") & "]")
                            End If
                            i = j
                        End If
                    Case Else : sb.Append(Regex.Escape(c.ToString()))
                End Select
                i += 1
            End While
            sb.Append(" *$")
            rx = New Regex(sb.ToString(), RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)
            If LikeCache.Count < 5000 Then LikeCache(key) = rx
            Return rx
        End Function

        Public Function TsqlAdd(a As Object, b As Object) As Object
            If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
            If IsNumber(a) OrElse IsNumber(b) Then
                Dim x = ToNumber(a, "numeric"), y = ToNumber(b, "numeric")
                If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return DirectCast(x, Long) + DirectCast(y, Long)
                Return Convert.ToDouble(x) + Convert.ToDouble(y)
            End If
            If TypeOf a Is Byte() AndAlso TypeOf b Is Byte() Then
                Dim ab = DirectCast(a, Byte()), bb = DirectCast(b, Byte())
                Dim r(ab.Length + bb.Length - 1) As Byte
                ab.CopyTo(r, 0) : bb.CopyTo(r, ab.Length)
                Return r
            End If
            Return Str(a) & Str(b)
        End Function

        Private Function TypeOfName(n As Object, l As Object, p As Object, s As Object) As TType
            Return New TType(CStr(n), CInt(Int(l)), CInt(Int(If(IsNull(p) OrElse Int(p) = 0, 18L, p))), CInt(Int(s)))
        End Function

        Public Sub Register(conn As SqliteConnection, session As SqlSession)
            conn.CreateCollation("TSQL", Function(a As String, b As String) CompareText(a, b))

            conn.CreateFunction("tsql_conv", Function(v As Object, n As Object, l As Object, p As Object, s As Object) As Object
                                                 Return Guard(Function() ConvertTo(v, TypeOfName(n, l, p, s)))
                                             End Function, True)
            conn.CreateFunction("tsql_cast", Function(v As Object, n As Object, l As Object, p As Object, s As Object, style As Object, src As Object) As Object
                                                 Return Guard(Function() ConvertTo(v, TypeOfName(n, l, p, s), If(IsNull(src) OrElse CStr(src) = "", Nothing, CStr(src)), CInt(Int(style))))
                                             End Function, True)
            conn.CreateFunction("tsql_num", Function(v As Object) As Object
                                                Return Guard(Function() If(ToNumber(v, "numeric"), CObj(DBNull.Value)))
                                            End Function, True)
            conn.CreateFunction("tsql_num", Function(v As Object, t As Object) As Object
                                                Return Guard(Function() If(ToNumber(v, CStr(t)), CObj(DBNull.Value)))
                                            End Function, True)
            conn.CreateFunction("tsql_text", Function(v As Object, n As Object) As Object
                                                 If IsNull(v) Then Return DBNull.Value
                                                 Dim t = Str(v)
                                                 Dim k = CInt(Int(n))
                                                 If k > 0 AndAlso t.Length > k Then
                                                     If t.Substring(k).Trim(" "c) <> "" Then
                                                         Return Guard(Function() As Object
                                                                          Throw Fail(8152, "String or binary data would be truncated.")
                                                                      End Function)
                                                     End If
                                                     t = t.Substring(0, k)
                                                 End If
                                                 Return t
                                             End Function, True)
            conn.CreateFunction("tsql_add", Function(a As Object, b As Object) As Object
                                                Return Guard(Function() TsqlAdd(a, b))
                                            End Function, True)
            conn.CreateFunction("tsql_div", Function(a As Object, b As Object) As Object
                                                Return Guard(Function() As Object
                                                                 If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
                                                                 Dim x = ToNumber(a, "numeric"), y = ToNumber(b, "numeric")
                                                                 If Convert.ToDouble(y) = 0 Then Throw Fail(8134, "Divide by zero error encountered.")
                                                                 If TypeOf x Is Long AndAlso TypeOf y Is Long Then Return DirectCast(x, Long) \ DirectCast(y, Long)
                                                                 Return Convert.ToDouble(x) / Convert.ToDouble(y)
                                                             End Function)
                                            End Function, True)
            conn.CreateFunction("tsql_getdate", Function() DateText(DateTime.Now), False)
            conn.CreateFunction("tsql_getutcdate", Function() DateText(DateTime.UtcNow), False)
            conn.CreateFunction("tsql_datediff", Function(p As Object, a As Object, b As Object) As Object
                                                     Return Guard(Function() As Object
                                                                      If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
                                                                      Return DateDiff(CStr(p), ToDate(a).Value, ToDate(b).Value)
                                                                  End Function)
                                                 End Function, True)
            conn.CreateFunction("tsql_dateadd", Function(p As Object, n As Object, d As Object) As Object
                                                    Return Guard(Function() As Object
                                                                     If IsNull(n) OrElse IsNull(d) Then Return DBNull.Value
                                                                     Dim src = ToDate(d).Value
                                                                     Dim res = DateAdd(CStr(p), Convert.ToDouble(ToNumber(n, "int")), src)
                                                                     If TypeOf d Is String AndAlso Regex.IsMatch(CStr(d), "^\d{4}-\d{2}-\d{2}$") Then Return res.ToString("yyyy-MM-dd", Inv)
                                                                     Return DateText(res)
                                                                 End Function)
                                                End Function, True)
            conn.CreateFunction("tsql_datepart", Function(p As Object, d As Object) As Object
                                                     Return Guard(Function() As Object
                                                                      If IsNull(d) Then Return DBNull.Value
                                                                      Return CLng(DatePart(CStr(p), ToDate(d).Value))
                                                                  End Function)
                                                 End Function, True)
            conn.CreateFunction("tsql_datename", Function(p As Object, d As Object) As Object
                                                     Return Guard(Function() As Object
                                                                      If IsNull(d) Then Return DBNull.Value
                                                                      Return DateName(CStr(p), ToDate(d).Value)
                                                                  End Function)
                                                 End Function, True)
            conn.CreateFunction("tsql_eomonth", Function(d As Object) As Object
                                                    Return Guard(Function() As Object
                                                                     If IsNull(d) Then Return DBNull.Value
                                                                     Dim x = ToDate(d).Value
                                                                     Return New DateTime(x.Year, x.Month, DateTime.DaysInMonth(x.Year, x.Month)).ToString("yyyy-MM-dd", Inv)
                                                                 End Function)
                                                End Function, True)
            conn.CreateFunction("tsql_len", Function(v As Object) As Object
                                                If IsNull(v) Then Return DBNull.Value
                                                Return CLng(Str(v).TrimEnd(" "c).Length)
                                            End Function, True)
            Dim charindex = Function(a As Object, b As Object, st As Object) As Object
                                If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
                                Dim s = Str(b), f = Str(a)
                                Dim start = If(IsNull(st), 1L, Math.Max(1L, Int(st)))
                                If f = "" Then Return 0L
                                If start > s.Length Then Return 0L
                                Return CLng(s.IndexOf(f, CInt(start - 1), StringComparison.OrdinalIgnoreCase) + 1)
                            End Function
            conn.CreateFunction("tsql_charindex", Function(a As Object, b As Object) charindex(a, b, Nothing), True)
            conn.CreateFunction("tsql_charindex", Function(a As Object, b As Object, c As Object) charindex(a, b, c), True)
            conn.CreateFunction("tsql_patindex", Function(p As Object, v As Object) As Object
                                                     If IsNull(p) OrElse IsNull(v) Then Return DBNull.Value
                                                     Dim core = Str(p)
                                                     If core.StartsWith("%") Then core = core.Substring(1)
                                                     If core.EndsWith("%") Then core = core.Substring(0, core.Length - 1)
                                                     Dim s = Str(v)
                                                     For i = 0 To s.Length - 1
                                                         For j = s.Length To i Step -1
                                                             If LikeRegex(core, Nothing).IsMatch(s.Substring(i, j - i)) Then Return CLng(i + 1)
                                                         Next
                                                     Next
                                                     Return 0L
                                                 End Function, True)
            conn.CreateFunction("tsql_substring", Function(v As Object, st As Object, ln As Object) As Object
                                                      If IsNull(v) OrElse IsNull(st) OrElse IsNull(ln) Then Return DBNull.Value
                                                      Dim s = Str(v)
                                                      Dim a = Int(st), n = Int(ln)
                                                      If n < 0 Then Return Guard(Function() As Object
                                                                                     Throw Fail(537, "Invalid length parameter passed to the LEFT or SUBSTRING function.")
                                                                                 End Function)
                                                      Dim e = a + n ' exclusive end, 1-based
                                                      Dim from = Math.Max(1, a)
                                                      Dim [to] = Math.Min(CLng(s.Length) + 1, e)
                                                      If [to] <= from Then Return ""
                                                      Return s.Substring(CInt(from - 1), CInt([to] - from))
                                                  End Function, True)
            conn.CreateFunction("tsql_left", Function(v As Object, n As Object) As Object
                                                 If IsNull(v) OrElse IsNull(n) Then Return DBNull.Value
                                                 Dim s = Str(v), k = Int(n)
                                                 If k < 0 Then Return Guard(Function() As Object
                                                                                Throw Fail(536, "Invalid length parameter passed to the left function.")
                                                                            End Function)
                                                 Return s.Substring(0, CInt(Math.Min(k, s.Length)))
                                             End Function, True)
            conn.CreateFunction("tsql_right", Function(v As Object, n As Object) As Object
                                                  If IsNull(v) OrElse IsNull(n) Then Return DBNull.Value
                                                  Dim s = Str(v), k = Int(n)
                                                  If k < 0 Then Return Guard(Function() As Object
                                                                                 Throw Fail(536, "Invalid length parameter passed to the right function.")
                                                                             End Function)
                                                  k = Math.Min(k, s.Length)
                                                  Return s.Substring(CInt(s.Length - k))
                                              End Function, True)
            conn.CreateFunction("tsql_upper", Function(v As Object) As Object
                                                  If IsNull(v) Then Return DBNull.Value
                                                  Return Str(v).ToUpperInvariant()
                                              End Function, True)
            conn.CreateFunction("tsql_lower", Function(v As Object) As Object
                                                  If IsNull(v) Then Return DBNull.Value
                                                  Return Str(v).ToLowerInvariant()
                                              End Function, True)
            conn.CreateFunction("tsql_replace", Function(v As Object, a As Object, b As Object) As Object
                                                    If IsNull(v) OrElse IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
                                                    Dim f = Str(a)
                                                    If f = "" Then Return Str(v)
                                                    Return Str(v).Replace(f, Str(b), StringComparison.OrdinalIgnoreCase)
                                                End Function, True)
            conn.CreateFunction("tsql_replicate", Function(v As Object, n As Object) As Object
                                                      If IsNull(v) OrElse IsNull(n) Then Return DBNull.Value
                                                      Dim k = Int(n)
                                                      If k < 0 Then Return DBNull.Value
                                                      Dim sb As New StringBuilder
                                                      For i = 1 To k
                                                          sb.Append(Str(v))
                                                      Next
                                                      Return sb.ToString()
                                                  End Function, True)
            conn.CreateFunction("tsql_reverse", Function(v As Object) As Object
                                                    If IsNull(v) Then Return DBNull.Value
                                                    Dim c = Str(v).ToCharArray()
                                                    Array.Reverse(c)
                                                    Return New String(c)
                                                End Function, True)
            conn.CreateFunction("tsql_stuff", Function(v As Object, st As Object, ln As Object, ins As Object) As Object
                                                  If IsNull(v) OrElse IsNull(st) OrElse IsNull(ln) Then Return DBNull.Value
                                                  Dim s = Str(v), a = Int(st), n = Int(ln)
                                                  If a < 1 OrElse a > s.Length OrElse n < 0 Then Return DBNull.Value
                                                  Dim tail = If(a - 1 + n >= s.Length, "", s.Substring(CInt(a - 1 + n)))
                                                  Return s.Substring(0, CInt(a - 1)) & If(Str(ins), "") & tail
                                              End Function, True)
            Dim strf = Function(v As Object, ln As Object, dec As Object) As Object
                           If IsNull(v) Then Return DBNull.Value
                           Dim d = Convert.ToDouble(ToNumber(v, "float"))
                           Dim l = If(IsNull(ln), 10L, Int(ln)), k = If(IsNull(dec), 0L, Int(dec))
                           Dim s = Math.Round(d, CInt(Math.Min(16, k)), MidpointRounding.AwayFromZero).ToString("F" & Math.Min(16, k), Inv)
                           If s.Length > l Then Return New String("*"c, CInt(l))
                           Return s.PadLeft(CInt(l))
                       End Function
            conn.CreateFunction("tsql_str", Function(v As Object) strf(v, Nothing, Nothing), True)
            conn.CreateFunction("tsql_str", Function(v As Object, l As Object) strf(v, l, Nothing), True)
            conn.CreateFunction("tsql_str", Function(v As Object, l As Object, d As Object) strf(v, l, d), True)
            conn.CreateFunction("tsql_concat", Function(args As Object()) As Object
                                                   Dim sb As New StringBuilder
                                                   For Each a In args
                                                       If Not IsNull(a) Then sb.Append(Str(a))
                                                   Next
                                                   Return sb.ToString()
                                               End Function, True)
            Dim roundf = Function(v As Object, n As Object, f As Object) As Object
                             If IsNull(v) OrElse IsNull(n) Then Return DBNull.Value
                             Return Guard(Function() As Object
                                              Dim x = ToNumber(v, "numeric")
                                              Dim k = Int(n)
                                              Dim trunc = Not IsNull(f) AndAlso Int(f) <> 0
                                              If TypeOf x Is Long AndAlso k >= 0 Then Return x
                                              Dim d = If(TypeOf x Is Long, CDec(DirectCast(x, Long)), CDec(DirectCast(x, Double)))
                                              Dim r As Decimal
                                              If k >= 0 Then
                                                  r = If(trunc, Math.Truncate(d * CDec(Math.Pow(10, k))) / CDec(Math.Pow(10, k)), Math.Round(d, CInt(Math.Min(k, 28)), MidpointRounding.AwayFromZero))
                                              Else
                                                  Dim p = CDec(Math.Pow(10, -k))
                                                  r = If(trunc, Math.Truncate(d / p) * p, Math.Round(d / p, MidpointRounding.AwayFromZero) * p)
                                              End If
                                              If TypeOf x Is Long Then Return CLng(r)
                                              Return CDbl(r)
                                          End Function)
                         End Function
            conn.CreateFunction("tsql_round", Function(v As Object, n As Object) roundf(v, n, Nothing), True)
            conn.CreateFunction("tsql_round", Function(v As Object, n As Object, f As Object) roundf(v, n, f), True)
            conn.CreateFunction("tsql_ceiling", Function(v As Object) As Object
                                                    If IsNull(v) Then Return DBNull.Value
                                                    Dim x = ToNumber(v, "numeric")
                                                    If TypeOf x Is Long Then Return x
                                                    Return Math.Ceiling(DirectCast(x, Double))
                                                End Function, True)
            conn.CreateFunction("tsql_floor", Function(v As Object) As Object
                                                  If IsNull(v) Then Return DBNull.Value
                                                  Dim x = ToNumber(v, "numeric")
                                                  If TypeOf x Is Long Then Return x
                                                  Return Math.Floor(DirectCast(x, Double))
                                              End Function, True)
            conn.CreateFunction("tsql_power", Function(a As Object, b As Object) As Object
                                                  If IsNull(a) OrElse IsNull(b) Then Return DBNull.Value
                                                  Return Math.Pow(Convert.ToDouble(ToNumber(a, "float")), Convert.ToDouble(ToNumber(b, "float")))
                                              End Function, True)
            conn.CreateFunction("tsql_isnumeric", Function(v As Object) As Object
                                                      If IsNull(v) Then Return 0L
                                                      If IsNumber(v) Then Return 1L
                                                      Dim d As Double
                                                      Return If(Double.TryParse(Str(v).Trim(), NumberStyles.Float Or NumberStyles.AllowThousands Or NumberStyles.AllowCurrencySymbol, Inv, d) AndAlso Str(v).Trim() <> "", 1L, 0L)
                                                  End Function, True)
            conn.CreateFunction("tsql_isdate", Function(v As Object) As Object
                                                   If IsNull(v) Then Return 0L
                                                   Dim d As DateTime
                                                   Dim s = Str(v)
                                                   Return If(s.Trim() <> "" AndAlso TryParseDate(s, d), 1L, 0L)
                                               End Function, True)
            conn.CreateFunction("tsql_like", Function(v As Object, p As Object) As Object
                                                 If IsNull(v) OrElse IsNull(p) Then Return DBNull.Value
                                                 Return If(LikeRegex(Str(p), Nothing).IsMatch(Str(v)), 1L, 0L)
                                             End Function, True)
            conn.CreateFunction("tsql_like", Function(v As Object, p As Object, e As Object) As Object
                                                 If IsNull(v) OrElse IsNull(p) Then Return DBNull.Value
                                                 Return If(LikeRegex(Str(p), Str(e)).IsMatch(Str(v)), 1L, 0L)
                                             End Function, True)
            conn.CreateFunction("tsql_scope_identity", Function() As Object
                                                           Return session.LastIdentity
                                                       End Function, False)
            conn.CreateFunction("tsql_newid", Function() Guid.NewGuid().ToString().ToUpperInvariant(), False)
            conn.CreateFunction("tsql_object_id", Function(n As Object) As Object
                                                      If IsNull(n) Then Return DBNull.Value
                                                      Dim nm = SqlSession.CleanName(Str(n))
                                                      If session.ObjectExists(nm) Then Return CLng(Math.Abs(nm.ToLowerInvariant().GetHashCode()) Mod 2000000000)
                                                      Return DBNull.Value
                                                  End Function, False)
            conn.CreateFunction("tsql_udf", Function(args As Object()) As Object
                                                Return Guard(Function() As Object
                                                                 Dim rest(args.Length - 2) As Object
                                                                 Array.Copy(args, 1, rest, 0, args.Length - 1)
                                                                 Return Interpreter.CallScalar(session, CStr(args(0)), rest)
                                                             End Function)
                                            End Function, False)
        End Sub

    End Module

End Namespace
