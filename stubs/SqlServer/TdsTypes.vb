' SQL Server stand-in: TDS data types (MS-TDS 2.2.5.4-2.2.5.6): TYPE_INFO and values of result columns, output
' parameters and RPC parameters, as SQL Server puts them on the wire.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq
Imports System.Numerics
Imports System.Text

Namespace SqlServerStandIn

    Friend NotInheritable Class TdsTypes

        ''' <summary>SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, ignore case/kana/width, sort id 52.</summary>
        Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

        Private Shared ReadOnly BaseDateTime As New DateTime(1900, 1, 1)
        Private Shared ReadOnly MaxDecimalMantissa As BigInteger = (BigInteger.One << 96) - 1
        Private Shared _ansi As Encoding

        Public Shared ReadOnly Property Ansi As Encoding
            Get
                If _ansi Is Nothing Then
                    Try
                        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
                        _ansi = Encoding.GetEncoding(1252)
                    Catch
                        _ansi = Encoding.Latin1
                    End Try
                End If
                Return _ansi
            End Get
        End Property

        ' ---------------------------------------------------------------- encoding (server -> client)

        ''' <summary>Writes TYPE_INFO for a column (or output parameter) of the given SQL Server type.</summary>
        Public Shared Sub WriteTypeInfo(w As TdsWriter, c As SqlColumn, Optional fixedLen As Boolean = False)
            If fixedLen Then
                w.U8(FixedTypes(Kind(c)))
                Return
            End If
            Select Case Kind(c)
                Case "tinyint" : w.U8(&H26) : w.U8(1)
                Case "smallint" : w.U8(&H26) : w.U8(2)
                Case "int" : w.U8(&H26) : w.U8(4)
                Case "bigint" : w.U8(&H26) : w.U8(8)
                Case "bit" : w.U8(&H68) : w.U8(1)
                Case "decimal"
                    w.U8(&H6A) : w.U8(17) : w.U8(DecPrecision(c)) : w.U8(c.Scale)
                Case "money" : w.U8(&H6E) : w.U8(8)
                Case "float" : w.U8(&H6D) : w.U8(8)
                Case "real" : w.U8(&H6D) : w.U8(4)
                Case "datetime" : w.U8(&H6F) : w.U8(8)
                Case "date" : w.U8(&H28)
                Case "time" : w.U8(&H29) : w.U8(7)
                Case "datetime2" : w.U8(&H2A) : w.U8(7)
                Case "uniqueidentifier" : w.U8(&H24) : w.U8(16)
                Case "nchar"
                    w.U8(&HEF) : w.U16(CharLen(c) * 2) : w.Bytes(Collation)
                Case "nvarchar"
                    w.U8(&HE7) : w.U16(CharLen(c) * 2) : w.Bytes(Collation)
                Case "nvarcharmax"
                    w.U8(&HE7) : w.U16(&HFFFF) : w.Bytes(Collation)
                Case "varbinary"
                    w.U8(&HA5) : w.U16(c.Length)
                Case "varbinarymax"
                    w.U8(&HA5) : w.U16(&HFFFF)
            End Select
        End Sub

        ''' <summary>Fixed-length types SQL Server uses for NOT NULL columns (SqlClient expects them there).</summary>
        Private Shared ReadOnly FixedTypes As New Dictionary(Of String, Byte) From {
            {"tinyint", &H30}, {"smallint", &H34}, {"int", &H38}, {"bigint", &H7F}, {"bit", &H32},
            {"float", &H3E}, {"real", &H3B}, {"money", &H3C}, {"datetime", &H3D}}

        Public Shared Function HasFixedType(kindName As String) As Boolean
            Return FixedTypes.ContainsKey(kindName)
        End Function

        ''' <summary>True when a column goes as a fixed-length type: NOT NULL and no NULL among the values.</summary>
        Public Shared Function IsFixed(c As SqlColumn, kindName As String, rows As List(Of Object()), index As Integer) As Boolean
            If c.Nullable OrElse Not FixedTypes.ContainsKey(kindName) Then Return False
            For Each row In rows
                If row Is Nothing OrElse index >= row.Length OrElse row(index) Is Nothing OrElse TypeOf row(index) Is DBNull Then Return False
            Next
            Return True
        End Function

        ''' <summary>A decimal column whose precision is widened to hold every value (SqlClient drops the connection
        ''' on a value wider than the precision it was told).</summary>
        Public Shared Function FitDecimal(c As SqlColumn, rows As List(Of Object()), index As Integer) As SqlColumn
            Dim need = CInt(DecPrecision(c))
            For Each row In rows
                If row Is Nothing OrElse index >= row.Length OrElse row(index) Is Nothing OrElse TypeOf row(index) Is DBNull Then Continue For
                Dim d As Decimal
                Try
                    d = Decimal.Truncate(Math.Abs(ToDec(row(index))))
                Catch
                    Continue For
                End Try
                Dim digits = If(d = 0D, 1, d.ToString(CultureInfo.InvariantCulture).Length)
                need = Math.Max(need, Math.Min(38, digits + c.Scale))
            Next
            If need = c.Precision Then Return c
            Return New SqlColumn With {.Name = c.Name, .SqlType = c.SqlType, .Length = c.Length, .Precision = CByte(need),
                .Scale = c.Scale, .Nullable = c.Nullable, .IsIdentity = c.IsIdentity}
        End Function

        Private Shared Function DecPrecision(c As SqlColumn) As Byte
            Dim p = c.Precision
            If p < 1 OrElse p > 38 Then p = 38
            If p < c.Scale Then p = c.Scale
            Return CByte(p)
        End Function

        Private Shared Function CharLen(c As SqlColumn) As Integer
            Return Math.Max(1, c.Length)
        End Function

        ''' <summary>How a column travels: one of the names handled by WriteTypeInfo/WriteValue.</summary>
        Public Shared Function Kind(c As SqlColumn) As String
            Dim t = If(c.SqlType, "nvarchar").ToLowerInvariant().Trim()
            Select Case t
                Case "tinyint", "smallint", "int", "bigint", "bit", "float", "real", "date", "time", "datetime2", "uniqueidentifier"
                    Return t
                Case "decimal", "numeric" : Return "decimal"
                Case "money", "smallmoney" : Return "money"
                Case "datetime", "smalldatetime" : Return "datetime"
                Case "nchar", "char"
                    If c.Length >= 1 AndAlso c.Length <= 4000 Then Return "nchar"
                    Return "nvarcharmax"
                Case "nvarchar", "varchar", "sysname"
                    If c.Length >= 1 AndAlso c.Length <= 4000 Then Return "nvarchar"
                    Return "nvarcharmax"
                Case "varbinary", "binary"
                    If c.Length >= 1 AndAlso c.Length <= 8000 Then Return "varbinary"
                    Return "varbinarymax"
                Case "image", "timestamp", "rowversion" : Return "varbinarymax"
                Case Else ' ntext, text, xml, sql_variant and anything unknown: text
                    Return "nvarcharmax"
            End Select
        End Function

        ''' <summary>Writes one value of a column in the ROW token layout.</summary>
        Public Shared Sub WriteValue(w As TdsWriter, c As SqlColumn, kindName As String, v As Object, Optional fixedLen As Boolean = False)
            Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
            If fixedLen Then
                ' same layout without the length byte
                Dim t As New TdsWriter()
                WriteValue(t, c, kindName, v)
                Dim b = t.ToArray()
                w.Bytes(b.Skip(1).ToArray())
                Return
            End If
            Select Case kindName
                Case "tinyint", "smallint", "int", "bigint"
                    If isNull Then w.U8(0) : Return
                    Dim l = ToLong(v)
                    Select Case kindName
                        Case "tinyint" : w.U8(1) : w.U8(CInt(l And &HFF))
                        Case "smallint" : w.U8(2) : w.U16(CInt(l And &HFFFF))
                        Case "int" : w.U8(4) : w.I32(CInt(l))
                        Case Else : w.U8(8) : w.I64(l)
                    End Select
                Case "bit"
                    If isNull Then w.U8(0) : Return
                    w.U8(1) : w.U8(If(ToBool(v), 1, 0))
                Case "decimal"
                    If isNull Then w.U8(0) : Return
                    WriteDecimalValue(w, ToDec(v), c.Scale)
                Case "money"
                    If isNull Then w.U8(0) : Return
                    Dim m = CLng(Math.Round(ToDec(v) * 10000D))
                    w.U8(8) : w.I32(CInt(m >> 32)) : w.U32(CUInt(m And &HFFFFFFFFL))
                Case "float"
                    If isNull Then w.U8(0) : Return
                    w.U8(8) : w.Bytes(BitConverter.GetBytes(ToDbl(v)))
                Case "real"
                    If isNull Then w.U8(0) : Return
                    w.U8(4) : w.Bytes(BitConverter.GetBytes(CSng(ToDbl(v))))
                Case "datetime"
                    If isNull Then w.U8(0) : Return
                    Dim d = ToDate(v)
                    Dim days = CInt((d.Date - BaseDateTime).TotalDays)
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0R / TimeSpan.TicksPerSecond))
                    If ticks >= 300L * 86400L Then ticks = 300L * 86400L - 1
                    w.U8(8) : w.I32(days) : w.U32(CUInt(ticks))
                Case "date"
                    If isNull Then w.U8(0) : Return
                    w.U8(3) : WriteDays(w, ToDate(v))
                Case "time"
                    If isNull Then w.U8(0) : Return
                    Dim t As TimeSpan
                    If TypeOf v Is TimeSpan Then
                        t = CType(v, TimeSpan)
                    Else
                        t = ToDate(v).TimeOfDay
                    End If
                    w.U8(5) : WriteTime(w, t)
                Case "datetime2"
                    If isNull Then w.U8(0) : Return
                    Dim d = ToDate(v)
                    w.U8(8) : WriteTime(w, d.TimeOfDay) : WriteDays(w, d)
                Case "uniqueidentifier"
                    If isNull Then w.U8(0) : Return
                    Dim g As Guid
                    If TypeOf v Is Guid Then
                        g = CType(v, Guid)
                    ElseIf TypeOf v Is Byte() Then
                        g = New Guid(CType(v, Byte()))
                    Else
                        g = Guid.Parse(CStr(v))
                    End If
                    w.U8(16) : w.Bytes(g.ToByteArray())
                Case "nchar", "nvarchar"
                    If isNull Then w.U16(&HFFFF) : Return
                    Dim s = ToText(v)
                    Dim n = CharLen(c)
                    If s.Length > n Then s = s.Substring(0, n)
                    If kindName = "nchar" Then s = s.PadRight(n)
                    Dim b = Encoding.Unicode.GetBytes(s)
                    w.U16(b.Length) : w.Bytes(b)
                Case "varbinary"
                    If isNull Then w.U16(&HFFFF) : Return
                    Dim b = ToBytes(v)
                    w.U16(b.Length) : w.Bytes(b)
                Case "nvarcharmax"
                    If isNull Then w.I64(-1) : Return
                    Dim s = ToText(v)
                    If c.SqlType IsNot Nothing AndAlso (c.SqlType.ToLowerInvariant() = "nchar" OrElse c.SqlType.ToLowerInvariant() = "char") AndAlso c.Length > 0 Then s = s.PadRight(c.Length)
                    WritePlp(w, Encoding.Unicode.GetBytes(s))
                Case "varbinarymax"
                    If isNull Then w.I64(-1) : Return
                    WritePlp(w, ToBytes(v))
            End Select
        End Sub

        Private Shared Sub WritePlp(w As TdsWriter, b As Byte())
            w.I64(b.Length)
            If b.Length > 0 Then
                w.I32(b.Length)
                w.Bytes(b)
            End If
            w.I32(0)
        End Sub

        Private Shared Sub WriteDays(w As TdsWriter, d As DateTime)
            Dim days = CInt((d.Date - DateTime.MinValue).TotalDays)
            w.U8(days And &HFF) : w.U8((days >> 8) And &HFF) : w.U8((days >> 16) And &HFF)
        End Sub

        Private Shared Sub WriteTime(w As TdsWriter, t As TimeSpan)
            Dim units = t.Ticks Mod TimeSpan.TicksPerDay ' scale 7: 100 ns units, 5 bytes
            For i = 0 To 4
                w.U8(CInt((units >> (8 * i)) And &HFF))
            Next
        End Sub

        Private Shared Sub WriteDecimalValue(w As TdsWriter, d As Decimal, scale As Integer)
            Dim bits = Decimal.GetBits(d)
            Dim negative = (bits(3) And &H80000000) <> 0
            Dim s = (bits(3) >> 16) And &HFF
            Dim mant = (New BigInteger(bits(2) And &HFFFFFFFFL) << 64) Or (New BigInteger(bits(1) And &HFFFFFFFFL) << 32) Or New BigInteger(bits(0) And &HFFFFFFFFL)
            If s < scale Then
                mant *= BigInteger.Pow(10, scale - s)
            ElseIf s > scale Then
                Dim div = BigInteger.Pow(10, s - scale)
                Dim remainder As BigInteger
                mant = BigInteger.DivRem(mant, div, remainder)
                If remainder * 2 >= div Then mant += 1
            End If
            Dim raw = mant.ToByteArray() ' little endian, may carry a sign byte
            Dim out(15) As Byte
            System.Buffer.BlockCopy(raw, 0, out, 0, Math.Min(16, raw.Length))
            w.U8(17)
            w.U8(If(negative AndAlso Not mant.IsZero, 0, 1))
            w.Bytes(out)
        End Sub

        ' ---------------------------------------------------------------- value conversions

        Private Shared Function ToLong(v As Object) As Long
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is String Then Return CLng(Decimal.Parse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture))
            If TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then Return CLng(Math.Truncate(Convert.ToDecimal(v)))
            Return Convert.ToInt64(v, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function ToBool(v As Object) As Boolean
            If TypeOf v Is Boolean Then Return CBool(v)
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                Return Decimal.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture) <> 0
            End If
            Return Convert.ToDecimal(v, CultureInfo.InvariantCulture) <> 0
        End Function

        Private Shared Function ToDec(v As Object) As Decimal
            If TypeOf v Is Decimal Then Return CDec(v)
            If TypeOf v Is Boolean Then Return If(CBool(v), 1D, 0D)
            If TypeOf v Is String Then Return Decimal.Parse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture)
            If TypeOf v Is Double OrElse TypeOf v Is Single Then Return CDec(Convert.ToDouble(v))
            Return Convert.ToDecimal(v, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function ToDbl(v As Object) As Double
            If TypeOf v Is Boolean Then Return If(CBool(v), 1.0R, 0.0R)
            If TypeOf v Is String Then Return Double.Parse(CStr(v).Trim(), NumberStyles.Float, CultureInfo.InvariantCulture)
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function ToDate(v As Object) As DateTime
            If TypeOf v Is DateTime Then Return CDate(v)
            If TypeOf v Is DateTimeOffset Then Return CType(v, DateTimeOffset).DateTime
            If TypeOf v Is TimeSpan Then Return BaseDateTime.Add(CType(v, TimeSpan))
            If TypeOf v Is String Then
                Dim d As DateTime
                If DateTime.TryParse(CStr(v), CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
                If DateTime.TryParse(CStr(v), CultureInfo.GetCultureInfo("en-US"), DateTimeStyles.None, d) Then Return d
            End If
            If TypeOf v Is Integer OrElse TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                Return BaseDateTime.AddDays(Convert.ToDouble(v))
            End If
            Return Convert.ToDateTime(v, CultureInfo.InvariantCulture)
        End Function

        Private Shared Function ToText(v As Object) As String
            If TypeOf v Is String Then Return CStr(v)
            If TypeOf v Is Byte() Then Return Ansi.GetString(CType(v, Byte()))
            If TypeOf v Is Boolean Then Return If(CBool(v), "1", "0")
            If TypeOf v Is DateTime Then Return CDate(v).ToString("MMM d yyyy h:mmtt", CultureInfo.InvariantCulture)
            If TypeOf v Is IFormattable Then Return CType(v, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture)
            Return v.ToString()
        End Function

        Private Shared Function ToBytes(v As Object) As Byte()
            If TypeOf v Is Byte() Then Return CType(v, Byte())
            If TypeOf v Is Guid Then Return CType(v, Guid).ToByteArray()
            If TypeOf v Is String Then Return Encoding.Unicode.GetBytes(CStr(v))
            Return Encoding.UTF8.GetBytes(v.ToString())
        End Function

        ' ---------------------------------------------------------------- decoding (client -> server)

        ''' <summary>TYPE_INFO of an RPC parameter, as read.</summary>
        Public Class ParamType
            Public Tds As Byte
            Public MaxLen As Integer
            Public Precision As Byte
            Public Scale As Byte
            Public IsPlp As Boolean
        End Class

        Public Shared Function ReadTypeInfo(r As TdsReader) As ParamType
            Dim t As New ParamType With {.Tds = r.U8()}
            Select Case t.Tds
                Case &H1F, &H30, &H32, &H34, &H38, &H7F, &H3E, &H3B, &H3D, &H3A, &H3C, &H7A
                    ' fixed length: nothing follows
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                    t.MaxLen = r.U8()
                Case &H6A, &H6C, &H37, &H3F
                    t.MaxLen = r.U8() : t.Precision = r.U8() : t.Scale = r.U8()
                Case &H28
                Case &H29, &H2A, &H2B
                    t.Scale = r.U8()
                Case &HE7, &HEF, &HA7, &HAF
                    t.MaxLen = r.U16() : r.Bytes(5)
                    t.IsPlp = (t.MaxLen = &HFFFF)
                Case &HA5, &HAD
                    t.MaxLen = r.U16()
                    t.IsPlp = (t.MaxLen = &HFFFF)
                Case &H23, &H63
                    t.MaxLen = r.I32() : r.Bytes(5)
                Case &H22
                    t.MaxLen = r.I32()
                Case &H25, &H2D, &H2F, &H27
                    t.MaxLen = r.U8()
                Case Else
                    Throw New NotSupportedException("TDS parameter type 0x" & t.Tds.ToString("X2") & " is not supported")
            End Select
            Return t
        End Function

        ''' <summary>SQL Server type name of a decoded parameter (as Contracts.SqlParam.SqlType).</summary>
        Public Shared Function TypeName(t As ParamType) As String
            Select Case t.Tds
                Case &H26
                    Select Case t.MaxLen
                        Case 1 : Return "tinyint"
                        Case 2 : Return "smallint"
                        Case 8 : Return "bigint"
                        Case Else : Return "int"
                    End Select
                Case &H30 : Return "tinyint"
                Case &H34 : Return "smallint"
                Case &H38 : Return "int"
                Case &H7F : Return "bigint"
                Case &H68, &H32 : Return "bit"
                Case &H6A, &H37 : Return "decimal"
                Case &H6C, &H3F : Return "numeric"
                Case &H6D : Return If(t.MaxLen = 4, "real", "float")
                Case &H3B : Return "real"
                Case &H3E : Return "float"
                Case &H6E, &H3C, &H7A : Return "money"
                Case &H6F, &H3D, &H3A : Return "datetime"
                Case &H28 : Return "date"
                Case &H29 : Return "time"
                Case &H2A, &H2B : Return "datetime"
                Case &H24 : Return "uniqueidentifier"
                Case &HE7 : Return "nvarchar"
                Case &HEF : Return "nchar"
                Case &HA7 : Return "varchar"
                Case &HAF : Return "char"
                Case &H63 : Return "ntext"
                Case &H23 : Return "text"
                Case &HA5, &HAD : Return "varbinary"
                Case &H22 : Return "image"
                Case Else : Return "nvarchar"
            End Select
        End Function

        ''' <summary>Length as Contracts.SqlParam.Length: characters for text, bytes for binary, -1 for max.</summary>
        Public Shared Function TypeLength(t As ParamType) As Integer
            Select Case t.Tds
                Case &HE7, &HEF
                    Return If(t.IsPlp, -1, t.MaxLen \ 2)
                Case &HA7, &HAF, &HA5, &HAD
                    Return If(t.IsPlp, -1, t.MaxLen)
                Case &H63, &H23, &H22
                    Return -1
                Case Else
                    Return t.MaxLen
            End Select
        End Function

        Private Shared Function ReadPlp(r As TdsReader) As Byte()
            Dim total = r.I64()
            If total = -1 Then Return Nothing
            Dim ms As New IO.MemoryStream()
            Do
                Dim n = r.I32()
                If n = 0 Then Exit Do
                ms.Write(r.Data, r.Pos, n)
                r.Pos += n
            Loop
            Return ms.ToArray()
        End Function

        ''' <summary>Reads a parameter value for the given TYPE_INFO (DBNull.Value for NULL).</summary>
        Public Shared Function ReadValue(r As TdsReader, t As ParamType) As Object
            Select Case t.Tds
                Case &H1F : Return DBNull.Value
                Case &H30 : Return r.U8()
                Case &H32 : Return r.U8() <> 0
                Case &H34
                    Dim v = r.U16()
                    Return CShort(If(v >= 32768, v - 65536, v))
                Case &H38 : Return r.I32()
                Case &H7F : Return r.I64()
                Case &H3E : Return BitConverter.ToDouble(r.Bytes(8), 0)
                Case &H3B : Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
                Case &H3C : Return ReadMoney(r, 8)
                Case &H7A : Return ReadMoney(r, 4)
                Case &H3D : Return ReadDateTime(r, 8)
                Case &H3A : Return ReadDateTime(r, 4)
            End Select
            Select Case t.Tds
                Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                    Dim b As Byte()
                    If t.IsPlp Then
                        b = ReadPlp(r)
                    Else
                        Dim n = r.U16()
                        b = If(n = &HFFFF, Nothing, r.Bytes(n))
                    End If
                    If b Is Nothing Then Return DBNull.Value
                    Select Case t.Tds
                        Case &HE7, &HEF : Return Encoding.Unicode.GetString(b)
                        Case &HA7, &HAF : Return Ansi.GetString(b)
                        Case Else : Return b
                    End Select
                Case &H23, &H63, &H22
                    Dim n = r.I32()
                    If n = -1 Then Return DBNull.Value
                    Dim b = r.Bytes(n)
                    Select Case t.Tds
                        Case &H63 : Return Encoding.Unicode.GetString(b)
                        Case &H23 : Return Ansi.GetString(b)
                        Case Else : Return b
                    End Select
            End Select
            ' Nullable types: a length byte, 0 for NULL
            Dim len As Integer = r.U8()
            If len = 0 Then Return DBNull.Value
            Select Case t.Tds
                Case &H26
                    Select Case len
                        Case 1 : Return r.U8()
                        Case 2
                            Dim v = r.U16()
                            Return CShort(If(v >= 32768, v - 65536, v))
                        Case 4 : Return r.I32()
                        Case Else : Return r.I64()
                    End Select
                Case &H68 : Return r.U8() <> 0
                Case &H6A, &H6C, &H37, &H3F
                    Dim positive = r.U8() <> 0
                    Dim mag = r.Bytes(len - 1)
                    Dim withZero(mag.Length) As Byte
                    System.Buffer.BlockCopy(mag, 0, withZero, 0, mag.Length)
                    Dim m As New BigInteger(withZero)
                    Dim sc = CInt(t.Scale)
                    While sc > 28 OrElse m > MaxDecimalMantissa
                        If sc = 0 Then Throw New OverflowException("decimal parameter out of range")
                        m = BigInteger.Divide(m + 5, 10)
                        sc -= 1
                    End While
                    Dim mb(15) As Byte
                    Dim raw = m.ToByteArray()
                    System.Buffer.BlockCopy(raw, 0, mb, 0, Math.Min(16, raw.Length))
                    Return New Decimal(BitConverter.ToInt32(mb, 0), BitConverter.ToInt32(mb, 4), BitConverter.ToInt32(mb, 8), Not positive, CByte(sc))
                Case &H6D
                    If len = 4 Then Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
                    Return BitConverter.ToDouble(r.Bytes(8), 0)
                Case &H6E : Return ReadMoney(r, len)
                Case &H6F : Return ReadDateTime(r, len)
                Case &H28 : Return ReadDays(r)
                Case &H29 : Return New TimeSpan(ReadTimeUnits(r, len, t.Scale))
                Case &H2A
                    Dim ticks = ReadTimeUnits(r, len - 3, t.Scale)
                    Return ReadDays(r).AddTicks(ticks)
                Case &H2B
                    Dim ticks = ReadTimeUnits(r, len - 5, t.Scale)
                    Dim utc = ReadDays(r).AddTicks(ticks)
                    Dim offsetMinutes = r.U16()
                    If offsetMinutes >= 32768 Then offsetMinutes -= 65536
                    Return utc.AddMinutes(offsetMinutes)
                Case &H24 : Return New Guid(r.Bytes(16))
                Case Else
                    Return r.Bytes(len)
            End Select
        End Function

        Private Shared Function ReadMoney(r As TdsReader, len As Integer) As Decimal
            If len = 4 Then Return r.I32() / 10000D
            Dim hi = CLng(r.I32())
            Dim lo = CLng(r.U32())
            Return ((hi << 32) Or lo) / 10000D
        End Function

        Private Shared Function ReadDateTime(r As TdsReader, len As Integer) As DateTime
            If len = 4 Then
                Dim days = r.U16()
                Dim minutes = r.U16()
                Return BaseDateTime.AddDays(days).AddMinutes(minutes)
            End If
            Dim d = r.I32()
            Dim t = r.U32()
            Return BaseDateTime.AddDays(d).AddTicks(CLng(Math.Round(t * CDbl(TimeSpan.TicksPerSecond) / 300.0R / 10000.0R)) * 10000L)
        End Function

        Private Shared Function ReadDays(r As TdsReader) As DateTime
            Dim days = CInt(r.U8()) Or (CInt(r.U8()) << 8) Or (CInt(r.U8()) << 16)
            Return DateTime.MinValue.AddDays(days)
        End Function

        Private Shared Function ReadTimeUnits(r As TdsReader, len As Integer, scale As Integer) As Long
            Dim v As Long = 0
            For i = 0 To len - 1
                v = v Or (CLng(r.U8()) << (8 * i))
            Next
            For i = scale To 6
                v *= 10
            Next
            Return v
        End Function

    End Class

End Namespace
