Imports System.Data.SqlClient
Imports System.IO
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Shows the client statement (Z_Statement with Z_Statement_Details) on A4, exports it to PDF or
''' Word, and mails the PDF to Email, which the caller sets before Show.
''' </summary>
Public Class Frm_Print_Statement
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Statement
    Dim con As SqlConnection
    Public file_name_dir, Email As String

    Private Sub Frm_Print_Statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim adapter As New SqlDataAdapter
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
        If Not Export_To_PDF() Then Exit Sub
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Function Export_To_PDF() As Boolean
        Dim crExportOptions As ExportOptions
        Dim path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not (System.IO.Directory.Exists(path)) Then
            System.IO.Directory.CreateDirectory(path)
        End If
        path &= "STMNT" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        file_name_dir = path
        Try
            Dim crDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim crFormatTypeOptions As New PdfRtfWordFormatOptions()
            crDiskFileDestinationOptions.DiskFileName = path
            crExportOptions = objXrpFilter.ExportOptions
            With crExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = crDiskFileDestinationOptions
                .FormatOptions = crFormatTypeOptions
            End With
            objXrpFilter.Export()
            Return True
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
        End Try
    End Function

    Private Sub B_Export_Word_Click(sender As Object, e As EventArgs) Handles B_Export_Word.Click
        Dim path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not (System.IO.Directory.Exists(path)) Then
            System.IO.Directory.CreateDirectory(path)
        End If
        path &= "STMNT" & Now.ToString("yyyyMMddHHmmss") & ".doc"
        objXrpFilter.ExportToDisk(ExportFormatType.WordForWindows, path)
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Private Sub B_Email_Click(sender As Object, e As EventArgs) Handles B_Email.Click
        If Not Export_To_PDF() Then Exit Sub
        Dim subject As String = ConfigurationManager.AppSettings.Get("Name") + " - Statement of Account"
        Dim content As String = "Dear Client," + vbCrLf + vbCrLf + "Attached you may find your statement of account in PDF format." + vbCrLf + vbCrLf + "Best Regards," + vbCrLf + vbCrLf + ConfigurationManager.AppSettings.Get("Name")
        C_Send_Email.Fn_Send_Email(subject, content, file_name_dir, Email)
        Me.Close()
    End Sub
End Class
