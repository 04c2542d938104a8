' Loads supplier statement rows from the database into a Crystal report shown in a viewer, and
' lets the user export that report as a PDF or Word file into a configured folder. The load
' handler fills a typed dataset, wraps its table in a DataView and binds it to the form-level
' report object, which both export paths and the close handler then reuse. The report must be
' bound on load before any export, and on close it is detached from the viewer before being closed
' and disposed.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Public Class Frm_Print_Statement_Supplier
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Supplier_Statement_DS
    Dim con As SqlConnection
    Public receiver As String

    Private Sub Frm_Print_Statement_Supplier_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con = New SqlConnection()
        ' The connection string is taken by position as the first appSettings entry, so reordering
        ' that section changes which value is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim adapter As New SqlDataAdapter
        Dim adapter1 As New SqlDataAdapter
        adapter.SelectCommand = New SqlCommand()
        adapter.SelectCommand.Connection = con
        adapter.SelectCommand.CommandText = "select * from Z_Statement, Z_Statement_Details "
        Dim ds As New DataSet1
        adapter.Fill(ds, "Statement_DT")
        objDataView = New DataView(ds.Tables("Statement_DT"))
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Sub Export_To_PDF()
        Dim crExportOptions As ExportOptions
        Dim path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not (System.IO.Directory.Exists(path)) Then
            System.IO.Directory.CreateDirectory(path)
        End If
        ' The file name is appended straight onto the configured folder, so that setting must end
        ' with a path separator; a 14-digit stamp such as 20xx…150709 means two exports in the
        ' same second get the same name.
        path &= "SuppSTMNT" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        Try
            Dim crDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim crFormatTypeOptions As New PdfRtfWordFormatOptions()
            crDiskFileDestinationOptions.DiskFileName = path
            ' These options belong to the report object itself, so the PDF settings set here stay
            ' on it afterwards.
            crExportOptions = objXrpFilter.ExportOptions
            With crExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = crDiskFileDestinationOptions
                .FormatOptions = crFormatTypeOptions
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            ' Errors are only shown, not rethrown, so the click handler still opens the folder
            ' after a failed export.
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub B_Export_Word_Click(sender As Object, e As EventArgs) Handles B_Export_Word.Click
        Dim path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not (System.IO.Directory.Exists(path)) Then
            System.IO.Directory.CreateDirectory(path)
        End If
        path &= "SuppSTMNT" & Now.ToString("yyyyMMddHHmmss") & ".doc"
        ' Unlike the PDF path, this export has no exception handling, so a failure leaves the
        ' handler before the folder is opened.
        objXrpFilter.ExportToDisk(ExportFormatType.WordForWindows, path)
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Private Sub Frm_Print_Statement_Supplier_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The viewer is cleared first so it no longer holds the report when it is closed and
        ' disposed.
        CrystalReportViewer1.ReportSource = Nothing
        objXrpFilter.Close()
        objXrpFilter.Dispose()
    End Sub

End Class
