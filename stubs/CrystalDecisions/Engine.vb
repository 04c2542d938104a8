' Stand-in for SAP Crystal Reports runtime (renderer not rebuilt): CrystalDecisions.CrystalReports.Engine.
' A report keeps the data it is given (as a DataSet of tables); Export/ExportToDisk write that data to the
' file asked for (PDF or RTF text listing each table's rows) and PrintToPrinter prints it through
' System.Drawing.Printing. The .rpt layout itself is not read.
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.IO
Imports System.Text
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _data As New DataSet("Report")
        Private _fileName As String
        Private _exportOptions As ExportOptions
        Private _database As Database

        ' Lets a viewer showing this report follow later SetDataSource calls.
        Friend Event DataChanged As EventHandler

        Public Sub New()
        End Sub

        ' Records the report file; like the real engine, a missing file fails the load.
        Public Sub Load(filename As String)
            If String.IsNullOrEmpty(filename) OrElse Not File.Exists(LocalPath(filename)) Then
                Throw New FileNotFoundException("Load report failed. Invalid report file path.", filename)
            End If
            _fileName = filename
        End Sub

        Public Sub SetDataSource(val As Object)
            Dim ds As New DataSet("Report")
            If TypeOf val Is DataSet Then
                Dim src As DataSet = DirectCast(val, DataSet)
                For Each t As DataTable In src.Tables
                    ' A typed DataSet carries all its tables: keep the ones that were filled.
                    If t.Rows.Count > 0 OrElse src.Tables.Count = 1 Then ds.Tables.Add(CopyTable(t, t.TableName))
                Next
            ElseIf TypeOf val Is DataTable Then
                ds.Tables.Add(CopyTable(DirectCast(val, DataTable), DirectCast(val, DataTable).TableName))
            ElseIf TypeOf val Is DataView Then
                Dim dv As DataView = DirectCast(val, DataView)
                ds.Tables.Add(CopyTable(dv.ToTable(), dv.Table.TableName))
            Else
                Throw New ArgumentException("Unsupported data source type: " & If(val Is Nothing, "Nothing", val.GetType().FullName))
            End If
            _data = ds
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        ' Database.Tables(name).SetDataSource: replaces one named table of the report's data.
        Friend Sub SetTableDataSource(name As String, val As Object)
            Dim t As DataTable
            If TypeOf val Is DataView Then
                t = CopyTable(DirectCast(val, DataView).ToTable(), name)
            ElseIf TypeOf val Is DataTable Then
                t = CopyTable(DirectCast(val, DataTable), name)
            ElseIf TypeOf val Is DataSet AndAlso DirectCast(val, DataSet).Tables.Count > 0 Then
                t = CopyTable(DirectCast(val, DataSet).Tables(0), name)
            Else
                Throw New ArgumentException("Unsupported data source type: " & If(val Is Nothing, "Nothing", val.GetType().FullName))
            End If
            If _data.Tables.Contains(name) Then _data.Tables.Remove(name)
            _data.Tables.Add(t)
            RaiseEvent DataChanged(Me, EventArgs.Empty)
        End Sub

        ' A plain (untyped) copy of the rows, so later changes to the caller's table do not reach the report.
        Private Shared Function CopyTable(src As DataTable, name As String) As DataTable
            Dim t As New DataTable(If(String.IsNullOrEmpty(name), "Table", name))
            For Each c As DataColumn In src.Columns
                t.Columns.Add(c.ColumnName, c.DataType)
            Next
            For Each r As DataRow In src.Rows
                If r.RowState <> DataRowState.Deleted Then t.Rows.Add(r.ItemArray)
            Next
            Return t
        End Function

        ' The data as the viewer shows it.
        Friend ReadOnly Property Data As DataSet
            Get
                Return _data
            End Get
        End Property

        Friend ReadOnly Property Title As String
            Get
                If _fileName IsNot Nothing Then Return Path.GetFileNameWithoutExtension(_fileName)
                If TypeOf Me Is ReportClass AndAlso DirectCast(Me, ReportClass).ResourceName IsNot Nothing Then
                    Return Path.GetFileNameWithoutExtension(DirectCast(Me, ReportClass).ResourceName)
                End If
                Return Me.GetType().Name
            End Get
        End Property

        ' The data is pushed in with SetDataSource; there is no database connection to re-read.
        Public Sub Refresh()
        End Sub

        Public Sub Close()
            _fileName = Nothing
            _data = New DataSet("Report")
        End Sub

        Public ReadOnly Property Database As Database
            Get
                If _database Is Nothing Then _database = New Database(Me)
                Return _database
            End Get
        End Property

        Public ReadOnly Property ExportOptions As ExportOptions
            Get
                If _exportOptions Is Nothing Then _exportOptions = New ExportOptions()
                Return _exportOptions
            End Get
        End Property

        Public Sub Export()
            Dim opts As ExportOptions = ExportOptions
            If opts.ExportDestinationType <> ExportDestinationType.DiskFile Then
                Throw New InvalidOperationException("Invalid export destination type.")
            End If
            Dim disk As DiskFileDestinationOptions = TryCast(opts.DestinationOptions, DiskFileDestinationOptions)
            If disk Is Nothing OrElse String.IsNullOrEmpty(disk.DiskFileName) Then
                Throw New InvalidOperationException("Invalid export options: no disk file name.")
            End If
            ExportToDisk(opts.ExportFormatType, disk.DiskFileName)
        End Sub

        Public Sub ExportToDisk(formatType As ExportFormatType, fileName As String)
            If LocalPath(fileName) <> fileName Then
                ' The caller created the folder under its Windows name; make the same folder here.
                fileName = LocalPath(fileName)
                Dim folder As String = Path.GetDirectoryName(fileName)
                If folder <> "" Then Directory.CreateDirectory(folder)
            End If
            Select Case formatType
                Case ExportFormatType.PortableDocFormat
                    File.WriteAllBytes(fileName, BuildPdf(TextLines()))
                Case ExportFormatType.WordForWindows
                    File.WriteAllText(fileName, BuildRtf(TextLines()), Encoding.ASCII)
                Case Else
                    Throw New InvalidOperationException("Invalid export format type.")
            End Select
        End Sub

        Public Sub PrintToPrinter(printerSettings As PrinterSettings, pageSettings As PageSettings, reformatReportPageSettings As Boolean)
            Dim lines As List(Of String) = TextLines()
            Dim index As Integer = 0
            Using doc As New PrintDocument()
                doc.DocumentName = Title
                doc.PrinterSettings = printerSettings
                doc.DefaultPageSettings = pageSettings
                Using f As New Font(FontFamily.GenericMonospace, 8.0F)
                    AddHandler doc.PrintPage,
                        Sub(sender As Object, e As PrintPageEventArgs)
                            Dim y As Single = e.MarginBounds.Top
                            Dim h As Single = f.GetHeight(e.Graphics)
                            While index < lines.Count AndAlso y + h <= e.MarginBounds.Bottom
                                e.Graphics.DrawString(lines(index), f, Brushes.Black, e.MarginBounds.Left, y)
                                y += h
                                index += 1
                            End While
                            e.HasMorePages = index < lines.Count
                        End Sub
                    doc.Print()
                End Using
            End Using
        End Sub

        ' The code writes Windows paths ("C:\Backoffice\..."); off Windows their backslashes become "/".
        Private Shared Function LocalPath(p As String) As String
            If p Is Nothing OrElse Path.DirectorySeparatorChar <> "/"c Then Return p
            Return p.Replace("\"c, "/"c)
        End Function

        ' The report as text: its name, then each table's columns and rows.
        Friend Function TextLines() As List(Of String)
            Dim lines As New List(Of String)
            lines.Add(Title)
            For Each t As DataTable In _data.Tables
                lines.Add("")
                lines.Add(t.TableName & " (" & t.Rows.Count & " rows)")
                Dim cols As New List(Of String)
                For Each c As DataColumn In t.Columns
                    cols.Add(c.ColumnName)
                Next
                lines.Add(String.Join(" | ", cols))
                For Each r As DataRow In t.Rows
                    Dim vals As New List(Of String)
                    For Each c As DataColumn In t.Columns
                        vals.Add(CellText(r(c)))
                    Next
                    lines.Add(String.Join(" | ", vals))
                Next
            Next
            Return lines
        End Function

        Private Shared Function CellText(v As Object) As String
            If v Is Nothing OrElse v Is DBNull.Value Then Return ""
            If TypeOf v Is Byte() Then Return "(" & DirectCast(v, Byte()).Length & " bytes)"
            Return Convert.ToString(v).Replace(vbCr, " ").Replace(vbLf, " ")
        End Function

        ' A plain PDF 1.4: Courier text, A4 pages, long lines wrapped.
        Private Shared Function BuildPdf(lines As List(Of String)) As Byte()
            Const width As Integer = 95
            Const perPage As Integer = 70
            Dim wrapped As New List(Of String)
            For Each l As String In lines
                If l.Length = 0 Then wrapped.Add("")
                Dim p As Integer = 0
                While p < l.Length
                    wrapped.Add(l.Substring(p, Math.Min(width, l.Length - p)))
                    p += width
                End While
            Next
            Dim pages As New List(Of List(Of String))
            For i As Integer = 0 To Math.Max(wrapped.Count - 1, 0) Step perPage
                pages.Add(wrapped.GetRange(i, Math.Min(perPage, Math.Max(wrapped.Count - i, 0))))
            Next

            Dim latin As Encoding = Encoding.GetEncoding(28591)
            Dim objects As New List(Of Byte())
            ' 1 catalog, 2 pages, 3 font, then page/content pairs.
            Dim kids As New StringBuilder()
            For i As Integer = 0 To pages.Count - 1
                kids.Append(4 + i * 2).Append(" 0 R ")
            Next
            objects.Add(latin.GetBytes("<< /Type /Catalog /Pages 2 0 R >>"))
            objects.Add(latin.GetBytes("<< /Type /Pages /Kids [ " & kids.ToString() & "] /Count " & pages.Count & " >>"))
            objects.Add(latin.GetBytes("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>"))
            For i As Integer = 0 To pages.Count - 1
                Dim content As New StringBuilder()
                content.Append("BT /F1 9 Tf 11 TL 36 800 Td" & vbLf)
                For Each l As String In pages(i)
                    content.Append("(").Append(PdfEscape(l)).Append(") Tj T*" & vbLf)
                Next
                content.Append("ET")
                Dim stream As Byte() = latin.GetBytes(content.ToString())
                objects.Add(latin.GetBytes("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 595 842] /Resources << /Font << /F1 3 0 R >> >> /Contents " & (5 + i * 2) & " 0 R >>"))
                Dim obj As New MemoryStream()
                Dim head As Byte() = latin.GetBytes("<< /Length " & stream.Length & " >>" & vbLf & "stream" & vbLf)
                obj.Write(head, 0, head.Length)
                obj.Write(stream, 0, stream.Length)
                Dim tail As Byte() = latin.GetBytes(vbLf & "endstream")
                obj.Write(tail, 0, tail.Length)
                objects.Add(obj.ToArray())
            Next

            Dim output As New MemoryStream()
            Dim write = Sub(s As String)
                            Dim b As Byte() = latin.GetBytes(s)
                            output.Write(b, 0, b.Length)
                        End Sub
            write("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Long)
            For i As Integer = 0 To objects.Count - 1
                offsets.Add(output.Position)
                write((i + 1) & " 0 obj" & vbLf)
                output.Write(objects(i), 0, objects(i).Length)
                write(vbLf & "endobj" & vbLf)
            Next
            Dim xref As Long = output.Position
            write("xref" & vbLf & "0 " & (objects.Count + 1) & vbLf & "0000000000 65535 f " & vbLf)
            For Each o As Long In offsets
                write(o.ToString("0000000000") & " 00000 n " & vbLf)
            Next
            write("trailer" & vbLf & "<< /Size " & (objects.Count + 1) & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return output.ToArray()
        End Function

        Private Shared Function PdfEscape(s As String) As String
            Dim sb As New StringBuilder()
            For Each ch As Char In s
                Select Case ch
                    Case "\"c, "("c, ")"c
                        sb.Append("\"c).Append(ch)
                    Case Else
                        sb.Append(If(AscW(ch) < 32 OrElse AscW(ch) > 255, "?"c, ch))
                End Select
            Next
            Return sb.ToString()
        End Function

        ' Rich Text: one paragraph per line, Courier New, other characters as \u escapes.
        Private Shared Function BuildRtf(lines As List(Of String)) As String
            Dim sb As New StringBuilder()
            sb.Append("{\rtf1\ansi\deff0{\fonttbl{\f0\fmodern Courier New;}}\f0\fs18" & vbCrLf)
            For Each l As String In lines
                For Each ch As Char In l
                    Dim code As Integer = AscW(ch)
                    If ch = "\"c OrElse ch = "{"c OrElse ch = "}"c Then
                        sb.Append("\"c).Append(ch)
                    ElseIf code > 127 OrElse code < 0 Then
                        sb.Append("\u").Append(CShort(If(code > 32767, code - 65536, code))).Append("?")
                    ElseIf code >= 32 Then
                        sb.Append(ch)
                    End If
                Next
                sb.Append("\par" & vbCrLf)
            Next
            sb.Append("}")
            Return sb.ToString()
        End Function
    End Class

    ' Base of the CR_* classes generated from the project's .rpt files.
    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String
    End Class

    Public Class Database
        Private ReadOnly _tables As Tables

        Friend Sub New(report As ReportDocument)
            _tables = New Tables(report)
        End Sub

        Public ReadOnly Property Tables As Tables
            Get
                Return _tables
            End Get
        End Property
    End Class

    Public Class Tables
        Private ReadOnly _report As ReportDocument

        Friend Sub New(report As ReportDocument)
            _report = report
        End Sub

        Default Public ReadOnly Property Item(tableName As String) As Table
            Get
                Return New Table(_report, tableName)
            End Get
        End Property
    End Class

    Public Class Table
        Private ReadOnly _report As ReportDocument
        Private ReadOnly _name As String

        Friend Sub New(report As ReportDocument, name As String)
            _report = report
            _name = name
        End Sub

        Public Sub SetDataSource(val As Object)
            _report.SetTableDataSource(_name, val)
        End Sub
    End Class

End Namespace
