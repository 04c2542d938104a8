' Fills a view from the same three-table query and binds it to a built-in quotation report. It
' then exports that report as a PDF under a fixed quotations folder and, when an address is given,
' sends the file by e-mail. InvoiceID and Email must be set before the form loads, because the
' file name and the sending step read them during Load. After Load, file_name_dir holds the full
' path of the exported file.
Imports System.Configuration
Imports System.IO
Imports System.Data
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Public Class Frm_Print_Quotation_Email
    Public file_name_dir As String
    Public Email As String
    Public Email_Flag As String
    Public InvoiceID As String
    Dim objDataView As DataView
    Dim objXrpFilter1 As New CR_Quotation_Email_DS
    Dim con As SqlConnection
    Private Sub Frm_Print_Quotation_Email_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim objAdapter1 As New SqlDataAdapter
        Dim objAdapter2 As New SqlDataAdapter
        objAdapter1.SelectCommand = New SqlCommand
        objAdapter1.SelectCommand.Connection = con
        objAdapter1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim objDataset1 As New DataSet1
        ' Fill runs outside the Try below, so a database error here is not caught by its message
        ' box.
        objAdapter1.Fill(objDataset1, "Invoice_DT")
        objDataView = New DataView(objDataset1.Tables("Invoice_DT"))
        '---------------
        objXrpFilter1.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter1
        file_name_dir = "C:\Backoffice\Quotations\"
        If Not Directory.Exists(file_name_dir) Then
            ' CreateDirectory also creates any missing parent folders.
            Directory.CreateDirectory(file_name_dir)
        End If
        ' For example, InvoiceID 15 gives QT15_ followed by a 14-digit timestamp to the second,
        ' then .pdf. Two exports of the same quotation within one second get the same name.
        file_name_dir = file_name_dir & "QT" & InvoiceID & "_" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        ' Export and e-mail errors are only shown in a message box, and the form still opens.
        Try
            Dim objCrExportOptions As CrystalDecisions.Shared.ExportOptions
            Dim objCrDiskFileDestinationOptions As New _
                CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim objCrFormatTypeOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
            With objCrDiskFileDestinationOptions
                .DiskFileName = file_name_dir
            End With
            ' ExportOptions is the report's own object, so the settings below take effect on its
            ' Export call.
            objCrExportOptions = objXrpFilter1.ExportOptions
            With objCrExportOptions
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                .DestinationOptions = objCrDiskFileDestinationOptions
                .FormatOptions = objCrFormatTypeOptions
            End With
            objXrpFilter1.Export()
            ' The caller sets Email only when Send Email is checked; the PDF goes to that address.
            If Email <> "" Then
                C_Send_Email.Fn_Send_Email(ConfigurationManager.AppSettings.Get("Name") & " - Quotation " & InvoiceID, "Please find attached your quotation.", file_name_dir, Email)
            End If
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
        End Try
    End Sub
End Class
