' Prints the client statement to the cashier printer as soon as the form loads and then closes the
' form. If printing throws, the form instead shows the same data in the on-screen viewer and stays
' open. The rows from Z_Statement and Z_Statement_Details are bound both to a loaded .rpt file for
' printing and to the embedded report object, which the viewer fallback and Export_To_PDF use.
' Export_To_PDF therefore depends on Load having set that data source first.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Client_Thermal_Statement
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Client_Statement_Thermal_DS
    Dim con As SqlConnection
    Public receiver As String

    Private Sub Frm_Print_Client_Thermal_Statement_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)
        LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim adp As New SqlClient.SqlDataAdapter
        Dim cmdBuilder As New SqlClient.SqlDataAdapter

        adp.SelectCommand = New SqlClient.SqlCommand
        adp.SelectCommand.Connection = con
        ' The two tables are listed with no join condition, so every statement row is paired with
        ' every detail row.
        adp.SelectCommand.CommandText = "select * from Z_Statement, Z_Statement_Details "
        Dim ds1 As New DataSet1
        adp.Fill(ds1, "Statement_DT")

        objDataView = New DataView(ds1.Tables("Statement_DT"))
        ' Binding the embedded report here lets the fallback viewer and the PDF export use the
        ' data after the printed report has been disposed.
        objXrpFilter.SetDataSource(objDataView)

        Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            report.Load(Frm_Main.Crystal_Report & "CR_Client_Statement_Thermal_DS.rpt")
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
    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs)

        Export_To_PDF()
        ' This opens whatever path the Export_PandL setting names, not the PDF file that was just
        ' written.
        Diagnostics.Process.Start(ConfigurationManager.AppSettings.Get("Export_PandL"))
    End Sub

    Public Sub Export_To_PDF()

        Dim Path As String

        Path = ConfigurationManager.AppSettings.Get("Export_Invoice")

        If Not IO.Directory.Exists(Path) Then
            IO.Directory.CreateDirectory(Path)

        End If

        ' The setting is concatenated directly, so it must end with a path separator. The
        ' timestamp only goes down to the second, so two exports in the same second get the same
        ' file name.
        Path = Path & "Inv" & Now.ToString("yyyyMMddHHmmss") & ".pdf"

        'Exporting ...
        Try
            Dim DiskOpts As New CrystalDecisions.Shared.DiskFileDestinationOptions
            Dim formatOpts As New CrystalDecisions.Shared.PdfRtfWordFormatOptions

            DiskOpts.DiskFileName = Path

            With objXrpFilter.ExportOptions
                .ExportDestinationType = CrystalDecisions.Shared.ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.Shared.ExportFormatType.PortableDocFormat
                .DestinationOptions = DiskOpts
                .FormatOptions = formatOpts
            End With

            objXrpFilter.Export()
        Catch Ex As Exception
            ' Export errors are shown to the user and not rethrown, so the caller carries on
            ' either way.
            LocalizedMsgBox(Ex.ToString)

        End Try

    End Sub


End Class
