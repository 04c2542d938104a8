Imports System.IO
Imports System.Configuration
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Shows the sales by group (Z_Sales_Report with Z_Sales_Report_Details) in the layout named in
''' ds_CrystalReports (Sales_Report).
''' </summary>
Public Class Frm_Print_Sales_Group_Dynamic
    Dim objDataView As DataView
    Dim objXrpFilter As New ReportDocument
    Dim con As SqlConnection

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Sub Export_To_PDF()
        Dim objFolderDest As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Directory.Exists(objFolderDest) = False Then
            Directory.CreateDirectory(objFolderDest)
        End If
        Export_Report(objFolderDest & "Sales_Group_" & Now.ToString("yyyyMMddHHmmss") & ".pdf")
    End Sub

    Private Sub Export_Report(path As String)
        Try
            Dim objDiskOpt As New DiskFileDestinationOptions
            Dim objFormatOpt As New PdfRtfWordFormatOptions
            objDiskOpt.DiskFileName = path
            With objXrpFilter.ExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = objDiskOpt
                .FormatOptions = objFormatOpt
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            LocalizedMsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub Frm_Print_Sales_Group_Dynamic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim objDataAdapter As New SqlDataAdapter
        objDataAdapter.SelectCommand = New SqlCommand
        objDataAdapter.SelectCommand.Connection = con
        objDataAdapter.SelectCommand.CommandText = "select * from Z_Sales_Report,Z_Sales_Report_Details  "
        Dim DS1 As New DataSet1
        objDataAdapter.Fill(DS1, "Sales_DT")
        objDataView = New DataView(DS1.Tables("Sales_DT"))

        objXrpFilter.Load(Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Sales_Report"))
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

    End Sub
End Class
