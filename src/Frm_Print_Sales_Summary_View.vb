Imports System.IO
Imports System.Configuration
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Shows the sales summary row that Frm_Reports_Sales_Summary writes to Z_Stats and exports it to PDF.
''' </summary>
Public Class Frm_Print_Sales_Summary_View
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Sales_Summary_View
    Dim con As SqlConnection

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Sub Export_To_PDF()
        Dim path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        path += "Sales_Summary_" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        Try
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions()
            CrDiskFileDestinationOptions.DiskFileName = path
            Dim CrExportOptions As ExportOptions = objXrpFilter.ExportOptions
            With CrExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = CrDiskFileDestinationOptions
                .FormatOptions = CrFormatTypeOptions
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            LocalizedMsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Frm_Print_Sales_Summary_View_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim Da As New SqlDataAdapter
        Da.SelectCommand = New SqlCommand
        Da.SelectCommand.Connection = con
        Da.SelectCommand.CommandText = "select * from Z_Stats "
        Dim Ds As New DataSet1
        Da.Fill(Ds, "Z_Stats")
        objDataView = New DataView(Ds.Tables("Z_Stats"))

        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
End Class
