' Stand-in for Microsoft.Office.Interop.Excel (Excel through COM): a workbook of cells in memory that
' Worksheet.SaveAs writes as a minimal .xlsx file (Office Open XML, one sheet, inline strings).
Imports System.IO
Imports System.IO.Compression
Imports System.Text

Namespace Microsoft.Office.Interop.Excel

    Public Class Application
        Private ReadOnly _workbooks As New Workbooks()

        Public ReadOnly Property Workbooks As Workbooks
            Get
                Return _workbooks
            End Get
        End Property

        Public Sub Quit()
            _workbooks.Clear()
        End Sub
    End Class

    Public Class Workbooks
        Private ReadOnly _list As New List(Of Workbook)

        Public Function Add(Optional Template As Object = Nothing) As Workbook
            Dim wb As New Workbook(Me)
            _list.Add(wb)
            Return wb
        End Function

        Friend Sub Remove(wb As Workbook)
            _list.Remove(wb)
        End Sub

        Friend Sub Clear()
            _list.Clear()
        End Sub
    End Class

    Public Class Workbook
        Private ReadOnly _owner As Workbooks
        Private ReadOnly _sheets As Sheets

        Friend Sub New(owner As Workbooks)
            _owner = owner
            _sheets = New Sheets()
        End Sub

        Public ReadOnly Property Sheets As Object
            Get
                Return _sheets
            End Get
        End Property

        Public Sub Close(Optional SaveChanges As Object = Nothing, Optional Filename As Object = Nothing, Optional RouteWorkbook As Object = Nothing)
            _owner.Remove(Me)
        End Sub
    End Class

    Public Class Sheets
        Private ReadOnly _list As New List(Of Worksheet)

        Friend Sub New()
            _list.Add(New Worksheet("Sheet1"))
        End Sub

        Default Public ReadOnly Property Item(Index As Object) As Object
            Get
                If TypeOf Index Is String Then
                    For Each ws As Worksheet In _list
                        If String.Equals(ws.Name, CStr(Index), StringComparison.OrdinalIgnoreCase) Then Return ws
                    Next
                    Throw New ArgumentException("Invalid sheet name: " & CStr(Index))
                End If
                Return _list(CInt(Index) - 1)
            End Get
        End Property
    End Class

    Public Class Worksheet
        Private ReadOnly _cells As New Range()

        Friend Sub New(name As String)
            Me.Name = name
        End Sub

        Public Property Name As String

        Public ReadOnly Property Cells As Range
            Get
                Return _cells
            End Get
        End Property

        Public Sub SaveAs(Filename As String, Optional FileFormat As Object = Nothing, Optional Password As Object = Nothing,
                          Optional WriteResPassword As Object = Nothing, Optional ReadOnlyRecommended As Object = Nothing,
                          Optional CreateBackup As Object = Nothing, Optional AddToMru As Object = Nothing,
                          Optional TextCodepage As Object = Nothing, Optional TextVisualLayout As Object = Nothing,
                          Optional Local As Object = Nothing)
            If File.Exists(Filename) Then File.Delete(Filename)
            Using zip As ZipArchive = ZipFile.Open(Filename, ZipArchiveMode.Create)
                Part(zip, "[Content_Types].xml",
                     "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" &
                     "<Types xmlns=""http://schemas.openxmlformats.org/package/2006/content-types"">" &
                     "<Default Extension=""rels"" ContentType=""application/vnd.openxmlformats-package.relationships+xml""/>" &
                     "<Default Extension=""xml"" ContentType=""application/xml""/>" &
                     "<Override PartName=""/xl/workbook.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.sheet.main+xml""/>" &
                     "<Override PartName=""/xl/worksheets/sheet1.xml"" ContentType=""application/vnd.openxmlformats-officedocument.spreadsheetml.worksheet+xml""/>" &
                     "</Types>")
                Part(zip, "_rels/.rels",
                     "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" &
                     "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                     "<Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/officeDocument"" Target=""xl/workbook.xml""/>" &
                     "</Relationships>")
                Part(zip, "xl/workbook.xml",
                     "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" &
                     "<workbook xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main"" xmlns:r=""http://schemas.openxmlformats.org/officeDocument/2006/relationships"">" &
                     "<sheets><sheet name=""" & Esc(Name) & """ sheetId=""1"" r:id=""rId1""/></sheets></workbook>")
                Part(zip, "xl/_rels/workbook.xml.rels",
                     "<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>" &
                     "<Relationships xmlns=""http://schemas.openxmlformats.org/package/2006/relationships"">" &
                     "<Relationship Id=""rId1"" Type=""http://schemas.openxmlformats.org/officeDocument/2006/relationships/worksheet"" Target=""worksheets/sheet1.xml""/>" &
                     "</Relationships>")
                Part(zip, "xl/worksheets/sheet1.xml", SheetXml())
            End Using
        End Sub

        Private Function SheetXml() As String
            Dim sb As New StringBuilder()
            sb.Append("<?xml version=""1.0"" encoding=""UTF-8"" standalone=""yes""?>")
            sb.Append("<worksheet xmlns=""http://schemas.openxmlformats.org/spreadsheetml/2006/main""><sheetData>")
            Dim rows As New SortedDictionary(Of Integer, SortedDictionary(Of Integer, Object))
            For Each kv In _cells.Values
                If Not rows.ContainsKey(kv.Key.Item1) Then rows(kv.Key.Item1) = New SortedDictionary(Of Integer, Object)
                rows(kv.Key.Item1)(kv.Key.Item2) = kv.Value
            Next
            For Each r In rows
                sb.Append("<row r=""").Append(r.Key).Append(""">")
                For Each c In r.Value
                    Dim ref As String = ColumnName(c.Key) & r.Key
                    Dim v As Object = c.Value
                    If v Is Nothing Then Continue For
                    If TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse
                       TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal Then
                        sb.Append("<c r=""").Append(ref).Append("""><v>").Append(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)).Append("</v></c>")
                    Else
                        sb.Append("<c r=""").Append(ref).Append(""" t=""inlineStr""><is><t>").Append(Esc(Convert.ToString(v))).Append("</t></is></c>")
                    End If
                Next
                sb.Append("</row>")
            Next
            sb.Append("</sheetData></worksheet>")
            Return sb.ToString()
        End Function

        Private Shared Function ColumnName(col As Integer) As String
            Dim s As String = ""
            While col > 0
                Dim m As Integer = (col - 1) Mod 26
                s = ChrW(65 + m) & s
                col = (col - 1) \ 26
            End While
            Return s
        End Function

        Private Shared Function Esc(s As String) As String
            Return Security.SecurityElement.Escape(If(s, ""))
        End Function

        Private Shared Sub Part(zip As ZipArchive, name As String, text As String)
            Dim entry As ZipArchiveEntry = zip.CreateEntry(name)
            Using w As New StreamWriter(entry.Open(), New UTF8Encoding(False))
                w.Write(text)
            End Using
        End Sub
    End Class

    ' Cells(row, column) of a worksheet; assigning sets the cell's value.
    Public Class Range
        Friend ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

        Default Public Property Item(RowIndex As Object, ColumnIndex As Object) As Object
            Get
                Dim v As Object = Nothing
                Values.TryGetValue(Tuple.Create(CInt(RowIndex), CInt(ColumnIndex)), v)
                Return v
            End Get
            Set(value As Object)
                Values(Tuple.Create(CInt(RowIndex), CInt(ColumnIndex))) = value
            End Set
        End Property
    End Class

End Namespace
