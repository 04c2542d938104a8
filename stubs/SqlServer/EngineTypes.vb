' Part of the stand-in for Microsoft SQL Server: T-SQL types, value conversions and dates, as SQL Server treats them.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServerStandIn

    ''' <summary>An error as SQL Server reports it.</summary>
    Public Class SqlErrorException
        Inherits Exception
        Public Number As Integer
        Public Line As Integer = 1
        Public Sub New(number As Integer, message As String)
            MyBase.New(message)
            Me.Number = number
        End Sub
    End Class

    ''' <summary>A T-SQL type.</summary>
    Friend Class TType
        Public Name As String = "nvarchar"
        Public Length As Integer = -1
        Public Precision As Byte = 18
        Public Scale As Byte = 0

        Public Sub New()
        End Sub
        Public Sub New(name As String, Optional length As Integer = -1, Optional precision As Integer = 18, Optional scale As Integer = 0)
            Me.Name = name.ToLowerInvariant()
            Me.Length = length
            Me.Precision = CByte(Math.Min(38, Math.Max(1, precision)))
            Me.Scale = CByte(Math.Max(0, Math.Min(precision, scale)))
        End Sub

        Public ReadOnly Property Cat As String
            Get
                Return TypeCat(Name)
            End Get
        End Property
        Public ReadOnly Property IsNum As Boolean
            Get
                Dim c = Cat
                Return c = "int" OrElse c = "num" OrElse c = "float" OrElse c = "bit"
            End Get
        End Property
        Public ReadOnly Property IsText As Boolean
            Get
                Return Cat = "text"
            End Get
        End Property
        Public ReadOnly Property IsDate As Boolean
            Get
                Dim c = Cat
                Return c = "datetime" OrElse c = "date" OrElse c = "time"
            End Get
        End Property

        Public Function ToSqlColumn(colName As String) As SqlColumn
            Dim c As New SqlColumn With {.Name = colName, .SqlType = Name, .Length = Length, .Precision = Precision, .Scale = Scale}
            Select Case Name
                Case "smalldatetime", "datetime2", "datetimeoffset" : c.SqlType = "datetime"
                Case "smallmoney" : c.SqlType = "money"
                Case "sysname" : c.SqlType = "nvarchar" : c.Length = 128
                Case "uniqueidentifier" : c.SqlType = "nvarchar" : c.Length = 36
                Case "sql_variant", "hierarchyid", "geography", "geometry" : c.SqlType = "nvarchar" : c.Length = 4000
                Case "xml" : c.SqlType = "ntext"
                Case "timestamp", "rowversion", "binary" : c.SqlType = "varbinary"
            End Select
            Return c
        End Function

        Public Overrides Function ToString() As String
            Select Case Cat
                Case "num" : Return Name & "(" & Precision & "," & Scale & ")"
                Case "text", "bin" : Return Name & "(" & If(Length < 0, "max", Length.ToString()) & ")"
            End Select
            Return Name
        End Function

        Public Shared Function TypeCat(name As String) As String
            Select Case name
                Case "int", "bigint", "smallint", "tinyint" : Return "int"
                Case "bit" : Return "bit"
                Case "decimal", "numeric", "money", "smallmoney" : Return "num"
                Case "float", "real" : Return "float"
                Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : Return "datetime"
                Case "date" : Return "date"
                Case "time" : Return "time"
                Case "varbinary", "binary", "image", "timestamp", "rowversion" : Return "bin"
                Case Else : Return "text"
            End Select
        End Function

        ''' <summary>Column type for SQLite (its affinity and collation).</summary>
        Public Function SqliteDecl() As String
            Select Case Cat
                Case "int", "bit" : Return "INTEGER"
                Case "num", "float" : Return "REAL"
                Case "datetime", "date", "time" : Return "TEXT"
                Case "bin" : Return "BLOB"
                Case Else : Return "TEXT COLLATE TSQL"
            End Select
        End Function

        Public Shared Function FromRef(dt As DataTypeReference, Optional inCast As Boolean = False) As TType
            If dt Is Nothing Then Return New TType("nvarchar", 4000)
            Dim name As String
            Dim pars As IList(Of Literal) = Nothing
            If TypeOf dt Is SqlDataTypeReference Then
                Dim s = DirectCast(dt, SqlDataTypeReference)
                name = s.SqlDataTypeOption.ToString().ToLowerInvariant()
                pars = s.Parameters
            ElseIf TypeOf dt Is ParameterizedDataTypeReference Then
                name = dt.Name.BaseIdentifier.Value.ToLowerInvariant()
                pars = DirectCast(dt, ParameterizedDataTypeReference).Parameters
            Else
                name = dt.Name.BaseIdentifier.Value.ToLowerInvariant()
            End If
            Dim p As New List(Of Integer)
            If pars IsNot Nothing Then
                For Each l In pars
                    If TypeOf l Is MaxLiteral OrElse String.Equals(l.Value, "max", StringComparison.OrdinalIgnoreCase) Then p.Add(-1) Else p.Add(CInt(l.Value))
                Next
            End If
            Dim t As New TType(name)
            Select Case t.Cat
                Case "text", "bin"
                    If name = "text" OrElse name = "ntext" OrElse name = "image" OrElse name = "xml" Then
                        t.Length = -1
                    ElseIf p.Count > 0 Then
                        t.Length = p(0)
                    Else
                        t.Length = If(inCast, 30, 1)
                    End If
                Case "num"
                    If name = "money" Then
                        t.Precision = 19 : t.Scale = 4
                    ElseIf name = "smallmoney" Then
                        t.Precision = 10 : t.Scale = 4
                    Else
                        t.Precision = CByte(If(p.Count > 0, p(0), 18))
                        t.Scale = CByte(If(p.Count > 1, p(1), 0))
                    End If
                Case "int"
                    t.Precision = CByte(If(name = "bigint", 19, If(name = "smallint", 5, If(name = "tinyint", 3, 10))))
                Case "float"
                    t.Precision = 53
            End Select
            Return t
        End Function
    End Class

    ''' <summary>Values as the engine stores them in SQLite, and as SQL Server hands them out.</summary>
    Friend Module TValues

        Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
        Public ReadOnly EnUs As CultureInfo = CultureInfo.GetCultureInfo("en-US")
        Public Const DtFormat As String = "yyyy-MM-dd HH:mm:ss.fff"
        Public ReadOnly BaseDate As New DateTime(1900, 1, 1)

        Public Function Fail(number As Integer, message As String) As Exception
            Return New SqlErrorException(number, message)
        End Function

        ''' <summary>Compares text as SQL Server's default collation: case-insensitive, trailing blanks ignored.</summary>
        Public Function CompareText(a As String, b As String) As Integer
            If a Is Nothing Then a = ""
            If b Is Nothing Then b = ""
            Return String.Compare(a.TrimEnd(" "c), b.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
        End Function

        Public Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer OrElse TypeOf v Is Decimal OrElse TypeOf v Is Single OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function

        Private ReadOnly MonthNames As String() = {"jan", "feb", "mar", "apr", "may", "jun", "jul", "aug", "sep", "oct", "nov", "dec"}
        Private ReadOnly RxIso As New Regex("^(\d{4})-(\d{1,2})-(\d{1,2})(?:[ T](\d{1,2}):(\d{2})(?::(\d{2})(?:\.(\d+))?)?\s*(AM|PM)?)?$", RegexOptions.IgnoreCase)
        Private ReadOnly RxDayMon As New Regex("^(\d{1,2})[ \-/\.]([A-Za-z]{3,9})[ \-/\.,]*(\d{2,4})(?:\s+(.*))?$")
        Private ReadOnly RxMonDay As New Regex("^([A-Za-z]{3,9})[ \-\.]+(\d{1,2})(?:,)?[ \-\.,]+(\d{4})(?:\s+(.*))?$")
        Private ReadOnly RxSlash As New Regex("^(\d{1,4})[/\.\-](\d{1,2})[/\.\-](\d{1,4})(?:\s+(.*))?$")
        Private ReadOnly RxCompact As New Regex("^(\d{4})(\d{2})(\d{2})(?:\s+(.*))?$")
        Private ReadOnly RxTime As New Regex("^(\d{1,2})(?::(\d{1,2}))?(?::(\d{1,2}))?(?:[\.:](\d+))?\s*(AM|PM|A|P)?$", RegexOptions.IgnoreCase)

        Private Function MonthOf(s As String) As Integer
            If s.Length < 3 Then Return 0
            Dim i = Array.IndexOf(MonthNames, s.Substring(0, 3).ToLowerInvariant())
            Return i + 1
        End Function

        Private Function ParseTime(s As String, ByRef ts As TimeSpan) As Boolean
            ts = TimeSpan.Zero
            If s Is Nothing Then Return True
            s = s.Trim()
            If s = "" Then Return True
            Dim m = RxTime.Match(s)
            If Not m.Success Then Return False
            Dim h = CInt(m.Groups(1).Value)
            Dim mi = If(m.Groups(2).Success, CInt(m.Groups(2).Value), 0)
            Dim se = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
            Dim ms = 0.0
            If m.Groups(4).Success Then ms = Double.Parse("0." & m.Groups(4).Value, Inv) * 1000
            If m.Groups(5).Success Then
                Dim pm = m.Groups(5).Value.ToUpperInvariant().StartsWith("P")
                If h = 12 Then h = 0
                If pm Then h += 12
            End If
            If h > 23 OrElse mi > 59 OrElse se > 59 Then Return False
            ts = New TimeSpan(0, h, mi, se).Add(TimeSpan.FromMilliseconds(Math.Round(ms)))
            Return True
        End Function

        Private Function MakeDate(y As Integer, mo As Integer, d As Integer, rest As String, ByRef result As DateTime) As Boolean
            If y < 100 Then y += If(y < 50, 2000, 1900)
            If mo < 1 OrElse mo > 12 OrElse d < 1 OrElse y < 1 OrElse y > 9999 OrElse d > DateTime.DaysInMonth(y, mo) Then Return False
            Dim ts As TimeSpan
            If Not ParseTime(rest, ts) Then Return False
            result = New DateTime(y, mo, d).Add(ts)
            Return True
        End Function

        ''' <summary>Reads a date as SQL Server (us_english) does, plus the formats this culture writes.</summary>
        Public Function TryParseDate(s As String, ByRef result As DateTime) As Boolean
            If s Is Nothing Then Return False
            s = s.Trim()
            If s = "" Then result = BaseDate : Return True
            Dim wd = Regex.Match(s, "^(?:mon|tue|wed|thu|fri|sat|sun)[a-z]*,?\s+", RegexOptions.IgnoreCase)
            If wd.Success Then s = s.Substring(wd.Length)
            Dim m = RxIso.Match(s)
            If m.Success Then
                Dim rest = ""
                If m.Groups(4).Success Then
                    rest = m.Groups(4).Value & ":" & m.Groups(5).Value & If(m.Groups(6).Success, ":" & m.Groups(6).Value, "") &
                        If(m.Groups(7).Success, "." & m.Groups(7).Value, "") & If(m.Groups(8).Success, " " & m.Groups(8).Value, "")
                End If
                Return MakeDate(CInt(m.Groups(1).Value), CInt(m.Groups(2).Value), CInt(m.Groups(3).Value), rest, result)
            End If
            m = RxDayMon.Match(s)
            If m.Success AndAlso MonthOf(m.Groups(2).Value) > 0 Then
                Return MakeDate(CInt(m.Groups(3).Value), MonthOf(m.Groups(2).Value), CInt(m.Groups(1).Value), m.Groups(4).Value, result)
            End If
            m = RxMonDay.Match(s)
            If m.Success AndAlso MonthOf(m.Groups(1).Value) > 0 Then
                Return MakeDate(CInt(m.Groups(3).Value), MonthOf(m.Groups(1).Value), CInt(m.Groups(2).Value), m.Groups(4).Value, result)
            End If
            m = RxSlash.Match(s)
            If m.Success Then
                Dim a = m.Groups(1).Value, b = m.Groups(2).Value, c = m.Groups(3).Value
                If a.Length = 4 Then Return MakeDate(CInt(a), CInt(b), CInt(c), m.Groups(4).Value, result)
                Return MakeDate(CInt(c), CInt(a), CInt(b), m.Groups(4).Value, result) ' month first (us_english)
            End If
            m = RxCompact.Match(s)
            If m.Success Then Return MakeDate(CInt(m.Groups(1).Value), CInt(m.Groups(2).Value), CInt(m.Groups(3).Value), m.Groups(4).Value, result)
            Dim ts As TimeSpan
            If ParseTime(s, ts) Then result = BaseDate.Add(ts) : Return True
            Dim d As DateTime
            If DateTime.TryParse(s, EnUs, DateTimeStyles.AllowWhiteSpaces, d) Then result = d : Return True
            Return False
        End Function

        ''' <summary>A value (as stored or bound) read as a date; Nothing for NULL.</summary>
        Public Function ToDate(v As Object, Optional srcName As String = "nvarchar") As DateTime?
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is DateTime Then Return DirectCast(v, DateTime)
            If TypeOf v Is TimeSpan Then Return BaseDate.Add(DirectCast(v, TimeSpan))
            If IsNumber(v) Then
                Return BaseDate.AddDays(Convert.ToDouble(v, Inv))
            End If
            Dim s = Convert.ToString(v, Inv)
            Dim r As DateTime
            If TryParseDate(s, r) Then Return r
            Throw Fail(241, "Conversion failed when converting date and/or time from character string.")
        End Function

        Public Function DateText(d As DateTime) As String
            Return d.ToString(DtFormat, Inv)
        End Function

        ''' <summary>A value read as a number (Long or Double); Nothing for NULL.</summary>
        Public Function ToNumber(v As Object, targetName As String) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            If TypeOf v Is Long OrElse TypeOf v Is Double Then Return v
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is DateTime Then Return (DirectCast(v, DateTime) - BaseDate).TotalDays
            If TypeOf v Is Byte() Then Return 0L
            Dim s = Convert.ToString(v, Inv).Trim()
            If s = "" Then Return 0L
            Dim l As Long
            If Long.TryParse(s, NumberStyles.AllowLeadingSign, Inv, l) Then Return l
            Dim d As Double
            If Double.TryParse(s, NumberStyles.Float, Inv, d) Then
                If TypeCatOf(targetName) = "int" Then
                    Throw Fail(245, "Conversion failed when converting the nvarchar value '" & s & "' to data type " & targetName & ".")
                End If
                Return d
            End If
            If String.Equals(s, "true", StringComparison.OrdinalIgnoreCase) AndAlso targetName = "bit" Then Return 1L
            If String.Equals(s, "false", StringComparison.OrdinalIgnoreCase) AndAlso targetName = "bit" Then Return 0L
            If TypeCatOf(targetName) = "int" OrElse targetName = "bit" Then
                Throw Fail(245, "Conversion failed when converting the nvarchar value '" & s & "' to data type " & targetName & ".")
            End If
            If TypeCatOf(targetName) = "float" Then
                Throw Fail(8114, "Error converting data type nvarchar to float.")
            End If
            Throw Fail(8114, "Error converting data type nvarchar to " & targetName & ".")
        End Function

        Private Function TypeCatOf(n As String) As String
            Return TType.TypeCat(n)
        End Function

        Public Function NumToText(v As Object) As String
            If TypeOf v Is Double Then
                Dim d = DirectCast(v, Double)
                If Math.Abs(d) < 1.0E+15 Then Return CDec(d).ToString(Inv)
                Return d.ToString("R", Inv)
            End If
            Return Convert.ToString(v, Inv)
        End Function

        Private Function FormatDateStyle(d As DateTime, srcCat As String, style As Integer) As String
            Select Case style
                Case 1 : Return d.ToString("MM/dd/yy", Inv)
                Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
                Case 3 : Return d.ToString("dd/MM/yy", Inv)
                Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
                Case 4 : Return d.ToString("dd.MM.yy", Inv)
                Case 104 : Return d.ToString("dd.MM.yyyy", Inv)
                Case 5 : Return d.ToString("dd-MM-yy", Inv)
                Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
                Case 6 : Return d.ToString("dd MMM yy", Inv)
                Case 106 : Return d.ToString("dd MMM yyyy", Inv)
                Case 7 : Return d.ToString("MMM dd, yy", Inv)
                Case 107 : Return d.ToString("MMM dd, yyyy", Inv)
                Case 8, 108, 24 : Return d.ToString("HH:mm:ss", Inv)
                Case 10 : Return d.ToString("MM-dd-yy", Inv)
                Case 110 : Return d.ToString("MM-dd-yyyy", Inv)
                Case 11 : Return d.ToString("yy/MM/dd", Inv)
                Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
                Case 12 : Return d.ToString("yyMMdd", Inv)
                Case 112 : Return d.ToString("yyyyMMdd", Inv)
                Case 14, 114 : Return d.ToString("HH:mm:ss:fff", Inv)
                Case 20, 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
                Case 21, 121, 25 : Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
                Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
                Case 126, 127 : Return d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv)
                Case 9, 109 : Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " & d.ToString("h:mm:ss:fff", Inv).PadLeft(12) & d.ToString("tt", Inv)
            End Select
            If srcCat = "date" Then Return d.ToString("yyyy-MM-dd", Inv)
            If srcCat = "time" Then Return d.ToString("HH:mm:ss.fffffff", Inv)
            ' style 0/100: "Mar  5 2024  2:15PM"
            Return d.ToString("MMM", Inv) & " " & d.Day.ToString().PadLeft(2) & " " & d.Year & " " & d.ToString("h:mm", Inv).PadLeft(5) & d.ToString("tt", Inv)
        End Function

        ''' <summary>Converts a value to a T-SQL type, giving the stored form (Long, Double, canonical date text, String, Byte()).</summary>
        Public Function ConvertTo(v As Object, t As TType, Optional srcName As String = Nothing, Optional style As Integer = -1) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Dim srcScale = -1
            If srcName IsNot Nothing AndAlso srcName.Contains(":") Then
                srcScale = CInt(srcName.Substring(srcName.IndexOf(":"c) + 1))
                srcName = srcName.Substring(0, srcName.IndexOf(":"c))
            End If
            Dim srcCat = If(srcName Is Nothing, "", TType.TypeCat(srcName))
            Select Case t.Cat
                Case "int"
                    Dim n = ToNumber(v, t.Name)
                    If TypeOf n Is Double Then Return CLng(Math.Truncate(DirectCast(n, Double)))
                    Return n
                Case "bit"
                    Dim n = ToNumber(v, "bit")
                    Return If(Convert.ToDouble(n) <> 0, 1L, 0L)
                Case "num"
                    Dim n = ToNumber(v, t.Name)
                    If TypeOf n Is Long Then Return CDbl(DirectCast(n, Long))
                    Dim d = DirectCast(n, Double)
                    If Math.Abs(d) < 7.9E+27 Then d = CDbl(Math.Round(CDec(d), Math.Min(CInt(t.Scale), 28), MidpointRounding.AwayFromZero))
                    Return d
                Case "float"
                    Return Convert.ToDouble(ToNumber(v, t.Name))
                Case "datetime"
                    If TypeOf v Is String AndAlso srcCat = "time" Then v = "1900-01-01 " & CStr(v)
                    Return DateText(ToDate(v).Value)
                Case "date"
                    Return ToDate(v).Value.ToString("yyyy-MM-dd", Inv)
                Case "time"
                    Return ToDate(v).Value.ToString("HH:mm:ss.fff", Inv)
                Case "bin"
                    If TypeOf v Is Byte() Then Return v
                    If TypeOf v Is String Then Return System.Text.Encoding.Unicode.GetBytes(CStr(v))
                    Return BitConverter.GetBytes(Convert.ToInt64(v))
                Case Else
                    Dim s As String
                    If TypeOf v Is String Then
                        If srcCat = "datetime" OrElse srcCat = "date" OrElse srcCat = "time" Then
                            Dim d As DateTime
                            If TryParseDate(CStr(v), d) Then s = FormatDateStyle(d, srcCat, style) Else s = CStr(v)
                        Else
                            s = CStr(v)
                        End If
                    ElseIf IsNumber(v) Then
                        If srcCat = "num" AndAlso srcScale >= 0 AndAlso Math.Abs(Convert.ToDouble(v)) < 7.9E+27 Then
                            s = Math.Round(CDec(Convert.ToDouble(v)), Math.Min(If(srcName = "money" OrElse srcName = "smallmoney", 2, srcScale), 28), MidpointRounding.AwayFromZero).ToString("F" & If(srcName = "money" OrElse srcName = "smallmoney", 2, srcScale), Inv)
                        Else
                            s = NumToText(v)
                        End If
                    ElseIf TypeOf v Is Byte() Then
                        s = System.Text.Encoding.Unicode.GetString(DirectCast(v, Byte()))
                    ElseIf TypeOf v Is DateTime Then
                        s = FormatDateStyle(DirectCast(v, DateTime), "datetime", style)
                    Else
                        s = Convert.ToString(v, Inv)
                    End If
                    If t.Length > 0 AndAlso s.Length > t.Length Then s = s.Substring(0, t.Length)
                    Return s
            End Select
        End Function

        ''' <summary>A stored value as SQL Server hands it to the client for a column of type t.</summary>
        Public Function ToClient(v As Object, t As TType) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Try
                Select Case t.Cat
                    Case "int"
                        Dim n = ToNumber(v, t.Name)
                        Dim l = If(TypeOf n Is Double, CLng(Math.Truncate(DirectCast(n, Double))), DirectCast(n, Long))
                        Select Case t.Name
                            Case "bigint" : Return l
                            Case "smallint" : Return CShort(l)
                            Case "tinyint" : Return CByte(l)
                            Case Else : Return CInt(l)
                        End Select
                    Case "bit"
                        Return Convert.ToDouble(ToNumber(v, "bit")) <> 0
                    Case "num"
                        Dim n = ToNumber(v, t.Name)
                        Dim d As Decimal
                        If TypeOf n Is Long Then d = DirectCast(n, Long) Else d = CDec(DirectCast(n, Double))
                        Return Math.Round(d, Math.Min(CInt(t.Scale), 28), MidpointRounding.AwayFromZero)
                    Case "float"
                        Dim d = Convert.ToDouble(ToNumber(v, t.Name))
                        If t.Name = "real" Then Return CSng(d)
                        Return d
                    Case "datetime", "date"
                        Dim d = ToDate(v).Value
                        If t.Cat = "date" Then Return d.Date
                        Return d
                    Case "time"
                        Return ToDate(v).Value.TimeOfDay
                    Case "bin"
                        If TypeOf v Is Byte() Then Return v
                        Return ConvertTo(v, t)
                    Case Else
                        Dim s As String
                        If TypeOf v Is String Then
                            s = CStr(v)
                        ElseIf IsNumber(v) Then
                            s = NumToText(v)
                        ElseIf TypeOf v Is Byte() Then
                            s = System.Text.Encoding.Unicode.GetString(DirectCast(v, Byte()))
                        Else
                            s = Convert.ToString(v, Inv)
                        End If
                        If (t.Name = "nchar" OrElse t.Name = "char") AndAlso t.Length > 0 AndAlso s.Length < t.Length Then s = s.PadRight(t.Length)
                        Return s
                End Select
            Catch ex As Exception
                Return DBNull.Value ' a stored value the column's type cannot hold (only data written around the engine)
            End Try
        End Function

        ''' <summary>A client value (parameter) in stored form for its declared type.</summary>
        Public Function FromClient(v As Object, t As TType) As Object
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            If TypeOf v Is DateTime Then
                If t.Cat = "date" Then Return DirectCast(v, DateTime).ToString("yyyy-MM-dd", Inv)
                Return DateText(DirectCast(v, DateTime))
            End If
            If TypeOf v Is TimeSpan Then Return BaseDate.Add(DirectCast(v, TimeSpan)).ToString("HH:mm:ss.fff", Inv)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Decimal OrElse TypeOf v Is Single Then Return Convert.ToDouble(v)
            If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return Convert.ToInt64(v)
            If TypeOf v Is Guid Then Return v.ToString()
            Return v
        End Function

        ' ---- date parts ----
        Public Function NormPart(p As String) As String
            Select Case p.ToLowerInvariant()
                Case "year", "yy", "yyyy" : Return "year"
                Case "quarter", "qq", "q" : Return "quarter"
                Case "month", "mm", "m" : Return "month"
                Case "dayofyear", "dy", "y" : Return "dayofyear"
                Case "day", "dd", "d" : Return "day"
                Case "week", "wk", "ww" : Return "week"
                Case "weekday", "dw", "w" : Return "weekday"
                Case "hour", "hh" : Return "hour"
                Case "minute", "mi", "n" : Return "minute"
                Case "second", "ss", "s" : Return "second"
                Case "millisecond", "ms" : Return "millisecond"
            End Select
            Return p.ToLowerInvariant()
        End Function

        Public Function DatePart(part As String, d As DateTime) As Integer
            Select Case NormPart(part)
                Case "year" : Return d.Year
                Case "quarter" : Return (d.Month - 1) \ 3 + 1
                Case "month" : Return d.Month
                Case "dayofyear" : Return d.DayOfYear
                Case "day" : Return d.Day
                Case "week" : Return (d.DayOfYear + CInt(New DateTime(d.Year, 1, 1).DayOfWeek) - 1) \ 7 + 1
                Case "weekday" : Return CInt(d.DayOfWeek) + 1
                Case "hour" : Return d.Hour
                Case "minute" : Return d.Minute
                Case "second" : Return d.Second
                Case "millisecond" : Return d.Millisecond
            End Select
            Throw Fail(155, "'" & part & "' is not a recognized datepart option.")
        End Function

        Public Function DateName(part As String, d As DateTime) As String
            Select Case NormPart(part)
                Case "month" : Return d.ToString("MMMM", Inv)
                Case "weekday" : Return d.ToString("dddd", Inv)
            End Select
            Return DatePart(part, d).ToString(Inv)
        End Function

        Public Function DateDiff(part As String, a As DateTime, b As DateTime) As Long
            Select Case NormPart(part)
                Case "year" : Return b.Year - a.Year
                Case "quarter" : Return (b.Year - a.Year) * 4 + ((b.Month - 1) \ 3 - (a.Month - 1) \ 3)
                Case "month" : Return (b.Year - a.Year) * 12 + b.Month - a.Month
                Case "day", "dayofyear", "weekday" : Return CLng((b.Date - a.Date).TotalDays)
                Case "week"
                    Dim sa = a.Date.AddDays(-CInt(a.DayOfWeek)), sb = b.Date.AddDays(-CInt(b.DayOfWeek))
                    Return CLng((sb - sa).TotalDays) \ 7
                Case "hour" : Return CLng(Math.Floor((Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)).TotalHours + 0.5))
                Case "minute" : Return CLng(Math.Floor((Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)).TotalMinutes + 0.5))
                Case "second" : Return CLng(Math.Floor((Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)).TotalSeconds + 0.5))
                Case "millisecond" : Return CLng((b - a).TotalMilliseconds)
            End Select
            Throw Fail(155, "'" & part & "' is not a recognized datediff option.")
        End Function

        Private Function Trunc(d As DateTime, ticks As Long) As DateTime
            Return New DateTime(d.Ticks - d.Ticks Mod ticks)
        End Function

        Public Function DateAdd(part As String, n As Double, d As DateTime) As DateTime
            Dim k = CInt(Math.Truncate(n))
            Select Case NormPart(part)
                Case "year" : Return d.AddYears(k)
                Case "quarter" : Return d.AddMonths(3 * k)
                Case "month" : Return d.AddMonths(k)
                Case "day", "dayofyear", "weekday" : Return d.AddDays(k)
                Case "week" : Return d.AddDays(7 * k)
                Case "hour" : Return d.AddHours(k)
                Case "minute" : Return d.AddMinutes(k)
                Case "second" : Return d.AddSeconds(k)
                Case "millisecond" : Return d.AddMilliseconds(k)
            End Select
            Throw Fail(155, "'" & part & "' is not a recognized dateadd option.")
        End Function

    End Module

End Namespace
