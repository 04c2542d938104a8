Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Imports CrystalDecisions.Shared

''' <summary>
''' Prints the supplier statement (Z_Statement with Z_Statement_Details) on the cashier printer and
''' closes; when printing fails it shows the statement in the viewer instead.
''' </summary>
Public Class Frm_Print_Statement_Supplier_Thermal
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Supplier_Statement_Thermal_DS
    Dim con As SqlConnection

    Private Sub Frm_Print_Statement_Supplier_Thermal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim adp As New SqlClient.SqlDataAdapter
        adp.SelectCommand = New SqlClient.SqlCommand
        adp.SelectCommand.Connection = con
        adp.SelectCommand.CommandText = "select * from Z_Statement, Z_Statement_Details "
        Dim ds1 As New DataSet1
        adp.Fill(ds1, "Statement_DT")

        objDataView = New DataView(ds1.Tables("Statement_DT"))
        objXrpFilter.SetDataSource(objDataView)

        Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            report.Load(Frm_Main.Crystal_Report & "CR_Supplier_Statement_Thermal_DS.rpt")
            report.SetDataSource(objDataView)
            report.Refresh()
            Dim printerSettings_1 As New System.Drawing.Printing.PrinterSettings
            Dim printDoc_1 As New System.Drawing.Printing.PageSettings
            printerSettings_1.PrinterName = Frm_Main.Printer_Cashier
            report.PrintToPrinter(printerSettings_1, printDoc_1, False)
            report.Close()
            report.Dispose()
            GC.Collect()

            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.Refresh()
            Me.Close()
        Catch ex As Exception
            report.Dispose()
            CrystalReportViewer1.ReportSource = objXrpFilter
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End Try
    End Sub

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Sub Export_To_PDF()
        Dim Path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not IO.Directory.Exists(Path) Then
            IO.Directory.CreateDirectory(Path)
        End If
        Path = Path & "SuppSTMNT" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        Try
            Dim DiskOpts As New DiskFileDestinationOptions
            Dim formatOpts As New PdfRtfWordFormatOptions
            DiskOpts.DiskFileName = Path
            With objXrpFilter.ExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = DiskOpts
                .FormatOptions = formatOpts
            End With
            objXrpFilter.Export()
        Catch Ex As Exception
            LocalizedMsgBox(Ex.ToString)
        End Try
    End Sub
End Class
