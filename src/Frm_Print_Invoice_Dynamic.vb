' Shows an invoice report in a viewer and lets the user export it to Word or PDF, or email it as a
' PDF. On load, the report file is found through the first row of Frm_Main.ds_CrystalReports. A
' query fills the typed DataSet1 with rows from the receipt, receipt details and display tables.
' The report is bound to that data and shown in the viewer. Both export paths write timestamped
' files into the Invoice_Directory folder, and the email path reuses the PDF export.
Imports System.Configuration
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared


Public Class Frm_Print_Invoice_Dynamic
    Public I_ID, Entry_Date As String
    Private objDataView As DataView
    ''' <summary>
    ''' This one report document is shared by the load handler and every export, so the exports only
    ''' work after Load has loaded the report and bound its data.
    ''' </summary>
    Private objXrpFilter As New ReportDocument
    Private con As SqlConnection

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim export_dir As String
        export_dir = configurationmanager.AppSettings.Get("Invoice_Directory")
        If Not System.IO.Directory.Exists(export_dir) Then
            System.IO.Directory.CreateDirectory(export_dir)
        End If

        ' The name is "Inv", then a 14-digit timestamp down to the second, then ".doc". The
        ' setting is joined with no separator added, so it must end with one for the file to land
        ' inside the folder.
        export_dir = export_dir + "Inv" & Now.ToString("yyyyMMddHHmmss") & ".doc"
        objXrpFilter.ExportToDisk(ExportFormatType.WordForWindows, export_dir)
        ' This opens the export folder in the shell, not the new file.
        System.Diagnostics.Process.Start(configurationmanager.AppSettings.Get("Invoice_Directory"))

    End Sub

    Private Sub Frm_Print_Invoice_Dynamic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection

        con.ConnectionString = ConfigurationManager.AppSettings.Item(0)
        Dim da As New SqlDataAdapter
        Dim ds As New SqlDataAdapter
        da.SelectCommand = New SqlCommand()
        da.SelectCommand.Connection = con

        Dim xl As String = Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Invoice")

        ' The report path is Location followed by Invoice, both from the first row. An empty
        ' ds_CrystalReports table fails here, before any data is read.
        objXrpFilter.Load(Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Invoice"))
        da.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "

        Dim ds1 As New DataSet1

        da.Fill(ds1, "Invoice_DT")

        ' The report gets a view over the Invoice_DT table, so every column the query returns is
        ' passed to it.
        objDataView = New DataView(ds1.Tables("Invoice_DT"))

        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

    End Sub

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        If Not Export_To_PDF() Then Exit Sub
        System.Diagnostics.Process.Start(configurationmanager.AppSettings.Get("Invoice_Directory"))
    End Sub

    ''' <summary>
    ''' Errors are shown in a message box and give False, so callers stop after a failed export.
    ''' </summary>
    Public Function Export_To_PDF() As Boolean
        'Summary: Exports the contents of ReportDocument to disk in a PDF file format  
        Dim export_dir As String
        export_dir = configurationmanager.AppSettings.Get("Invoice_Directory")
        If Not System.IO.Directory.Exists(export_dir) Then
            System.IO.Directory.CreateDirectory(export_dir)
        End If

        export_dir = export_dir + "Inv" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        ' The path is stored in the field so Button1_Click can attach this exact file after the
        ' export.
        file_name_dir = export_dir


        Dim details_DestinationOptions As New DiskFileDestinationOptions()
        Dim details_wordFormatOptions As New PdfRtfWordFormatOptions()
        Dim reportExportOptions As ExportOptions
        Try
            details_DestinationOptions.DiskFileName = export_dir
            reportExportOptions = objXrpFilter.ExportOptions
            With reportExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = details_DestinationOptions
                ' The PDF/RTF/Word format options are left at their defaults.
                .FormatOptions = details_wordFormatOptions
            End With
            objXrpFilter.Export()
            Return True
        Catch err As Exception
            Call Cls_Other_Functions.LocalizedMsgBox(err.ToString)
        End Try

    End Function
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Email Invoice
        If Not Export_To_PDF() Then Exit Sub

        Dim mailSubject As String = ConfigurationManager.AppSettings.Get("Name") & " - Invoice Details"


        Dim mailBody As String = "Dear Client,

Attached you may find your purchase details in PDF format.

Best Regards,

" & ConfigurationManager.AppSettings.Get("Name") & "




       Powered by Example Software www.vendor.example +10000000000"


        ' file_name_dir and Email are public fields that the opener of the form must set.
        ' Export_To_PDF sets file_name_dir.
        C_Send_Email.Fn_Send_Email(mailSubject, mailBody, file_name_dir, Email)
        Me.Close()
    End Sub


    Public receiver, file_name_dir, Email As String
    Public frm As String
    Public InvoiceID As String

End Class
