' Shows a receipt voucher in a Crystal Reports viewer and lets the user export it to PDF or Word,
' or email it as a PDF. The load handler fills one data view from the receipt tables and binds it
' to a report file whose path comes from the first row of Frm_Main.ds_CrystalReports. That single
' report document backs the viewer and every export, and it is released when the form closes.
' Export_To_PDF records the written path in file_name_dir, and the email button passes that path
' on with Email, so a caller must set Email before that button is used.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Print_Receipt_Dynamic
    Dim objDataView As DataView
    ''' <summary>
    ''' Created with the form and loaded in the load handler; every export writes from this
    ''' document, so exports only work after Load has run.
    ''' </summary>
    Dim objXrpFilter As New ReportDocument
    Dim con As SqlConnection
    Public receiver As String
    ''' <summary>
    ''' Email is set by the caller, file_name_dir by Export_To_PDF; both go to Fn_Send_Email.
    ''' </summary>
    Public file_name_dir, Email As String

    Private Sub Frm_Print_Receipt_Dynamic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        Dim da As SqlDataAdapter
        Dim sda As SqlDataAdapter
        Dim myds As DataSet1
        myds = New DataSet1
        con = New SqlConnection
        ' The first entry in appSettings is taken as the connection string, so the order of
        ' entries in the settings file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        da = New SqlDataAdapter
        sda = New SqlDataAdapter
        da.SelectCommand = New SqlCommand
        da.SelectCommand.Connection = con
        ' The three tables are listed with no join condition or filter, so the result holds every
        ' combination of their rows.
        da.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "

        ' Fill opens and closes the connection by itself, and the rows land in DataSet1's
        ' Invoice_DT table, which the view below wraps.
        da.Fill(myds, "Invoice_DT")

        objDataView = New DataView(myds.Tables("Invoice_DT"))

        ' The two column values are joined as plain strings, so Location must end with a path
        ' separator for the result to be a full .rpt path.
        objXrpFilter.Load(Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Client_RV"))

        objXrpFilter.SetDataSource(objDataView)

        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

    End Sub

    Private Sub Frm_Print_Receipt_Dynamic_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
        ' Releases the report document loaded in Load, which nothing uses after the form closes.
        objXrpFilter.Close()
        objXrpFilter.Dispose()
    End Sub

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        If Not Export_To_PDF() Then Exit Sub
        System.Diagnostics.Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    ''' <summary>
    ''' Writes the loaded report as a PDF into the Invoice_Directory folder and reports whether
    ''' Export succeeded.
    ''' </summary>
    Public Function Export_To_PDF() As Boolean
        Dim strExportFile As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If System.IO.Directory.Exists(strExportFile) = False Then
            System.IO.Directory.CreateDirectory(strExportFile)
        End If
        ' The setting is joined with no separator added, so it must end with one; the file name is
        ' RV, then a 14-digit yyyyMMddHHmmss timestamp, then .pdf.
        strExportFile &= "RV" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        ' Stored before the export runs, so it still holds this path if the export fails, although
        ' both callers return before using it.
        file_name_dir = strExportFile

        Try
            Dim objExportOptions As CrystalDecisions.Shared.ExportOptions
            Dim objDiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim objFormatOpts As New CrystalDecisions.Shared.PdfRtfWordFormatOptions

            objDiskOpts.DiskFileName = strExportFile

            ' ExportOptions belongs to the report document, so setting its members here configures
            ' the Export call below.
            objExportOptions = objXrpFilter.ExportOptions

            With objExportOptions

                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile

                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                .DestinationOptions = objDiskOpts
                .FormatOptions = objFormatOpts
            End With
            objXrpFilter.Export()
            Return True

        Catch ex As Exception
            ' The error is shown and False is returned, so the callers here stop.
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
            Return False
        End Try
    End Function

    Private Sub B_Export_Word_Click(sender As Object, e As EventArgs) Handles B_Export_Word.Click
        Dim strExportFile As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If System.IO.Directory.Exists(strExportFile) = False Then
            System.IO.Directory.CreateDirectory(strExportFile)
        End If
        strExportFile &= "RV" & Now.ToString("yyyyMMddHHmmss") & ".doc"

        ' Uses the same folder and naming as Export_To_PDF but with a .doc extension, and it
        ' leaves file_name_dir unchanged.
        objXrpFilter.ExportToDisk(CrystalDecisions.Shared.ExportFormatType.WordForWindows, strExportFile)
        System.Diagnostics.Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        If Not Export_To_PDF() Then Exit Sub
        Dim subject As String = ConfigurationManager.AppSettings.Get("Name") + " - Receipt Voucher"
        Dim content As String = "Dear Client," + vbCrLf + vbCrLf + "Attached you may find your purchase details in PDF format." + vbCrLf + vbCrLf + "Best Regards," + vbCrLf + vbCrLf + ConfigurationManager.AppSettings.Get("Name") + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + "       Powered by Example Software www.software.example +15550100"

        ' Sends the PDF just written, whose path Export_To_PDF left in file_name_dir, to the Email
        ' address the caller set.
        C_Send_Email.Fn_Send_Email(subject, content, file_name_dir, Email)
        Me.Close()
    End Sub
End Class
