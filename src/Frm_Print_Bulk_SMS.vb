' Loads all rows of Z_Bulk_SMS into a typed dataset, binds them to a Crystal report shown in the
' viewer, and exports the same report to a PDF on disk during Load. Callers must set Bulk_ID and
' Total_SMS before showing the form, because Load reads them for the file name and message text.
' Closing the form detaches and disposes the report.
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.SqlClient
Imports System.Configuration
Imports CrystalDecisions.Shared

Public Class Frm_Print_Bulk_SMS
    Dim objDataView As DataView
    ''' <summary>
    ''' One report instance lives as long as the form; Load binds and exports it, FormClosed
    ''' releases it.
    ''' </summary>
    Dim objXrpFilter As CR_Bulk_SMS_Report = New CR_Bulk_SMS_Report
    Dim con As SqlConnection
    Public receiver As String
    Public file_name_dir As String
    Public Email As String
    Public Email_Flag As String
    Public Bulk_ID As String
    Public Total_SMS As String
    Private Sub Frm_Print_Bulk_SMS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)


        con = New SqlClient.SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim SQldataadapter As New SqlDataAdapter
        Dim sqldata As SqlDataAdapter = New SqlDataAdapter

        SQldataadapter.SelectCommand = New SqlCommand()
        SQldataadapter.SelectCommand.Connection = con
        SQldataadapter.SelectCommand.CommandText = "select * from " &
            "Z_Bulk_SMS "
        Dim DS As New DataSet1
        ' Fill opens the closed connection itself and closes it again afterwards.
        SQldataadapter.Fill(DS, "Z_Bulk_SMS")
        objDataView = New DataView(DS.Tables("Z_Bulk_SMS"))

        objXrpFilter.SetDataSource(objDataView)

        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
        Email = "bulksms@vendor.example"
        ' The name is Bulk_ID, an underscore, then a fourteen-digit year-to-second stamp, so an
        ' empty Bulk_ID gives "BulkSMS__" plus the stamp.
        file_name_dir = "C:\Backoffice\Reports\BulkSMS_" & Bulk_ID & "_" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        Try
            Dim myExportOptions As ExportOptions
            Dim myDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim myPdfRtfWordFormatOptions As New PdfRtfWordFormatOptions()
            myDiskFileDestinationOptions.DiskFileName = file_name_dir
            myExportOptions = objXrpFilter.ExportOptions
            With myExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = myDiskFileDestinationOptions
                .FormatOptions = myPdfRtfWordFormatOptions
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            MsgBox(ex.ToString)
        End Try
        Dim Subject As String = "Bulk SMS Report Attachement"
        Dim body As String = "Dear Client, Attached you may find your Bulk SMS Report in PDF format. Total SMS Sent is (" & Total_SMS & "). Best Regards, Sample Vendor"
    End Sub

    Private Sub Frm_Print_Bulk_SMS_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' The viewer is detached first so it no longer refers to the report being disposed.
        CrystalReportViewer1.ReportSource = Nothing
        objXrpFilter.Close()
        objXrpFilter.Dispose()
    End Sub
End Class
