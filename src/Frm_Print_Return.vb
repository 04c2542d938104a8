' Fills a DataView from the joined Z_Receipt and Z_Receipt_Details query on load and binds it to
' CR_Invoice_Return_DS. It then tries to print a .rpt file loaded from the Frm_Main.Crystal_Report
' folder directly to the cashier printer and close the form. If any step of that direct print
' throws, the viewer shows the bound report instead and the form stays open.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Public Class Frm_Print_Return
    Dim objDataView As DataView
    ''' <summary>
    ''' Fallback report, bound before the print attempt so the Catch block can show it without
    ''' reloading data.
    ''' </summary>
    Dim objXrpFilter As New CR_Invoice_Return_DS
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Return_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim adp As New SqlDataAdapter
        Dim adp2 As New SqlDataAdapter
        adp.SelectCommand = New SqlCommand
        adp.SelectCommand.Connection = con
        adp.SelectCommand.CommandText = "select * from Z_Receipt, Z_Receipt_Details "

        Dim ds As New DataSet1
        ' The data lands in the DataSet1 table named Invoice_Return_DT, and the view is built from
        ' that same name.
        adp.Fill(ds, "Invoice_Return_DT")
        objDataView = New DataView(ds.Tables("Invoice_Return_DT"))

        objXrpFilter.SetDataSource(objDataView)

        Dim oRS As New ReportDocument()
        Try
            'Print directly
            ' Frm_Main.Crystal_Report must end with a path separator.
            oRS.Load(Frm_Main.Crystal_Report & "CR_Invoice_Return_DS.rpt")
            oRS.SetDataSource(objDataView)
            oRS.Refresh()

            Dim objPrinterSettings As New PrinterSettings()
            Dim objPageSettings As New PageSettings()

            ' Frm_Main.Printer_Cashier selects the target printer; an unknown name surfaces as an
            ' exception and leads to the viewer fallback.
            objPrinterSettings.PrinterName = Frm_Main.Printer_Cashier

            oRS.PrintToPrinter(objPrinterSettings, objPageSettings, False)
            oRS.Close()
            oRS.Dispose()

            oRS.Close()
            oRS.Dispose()
            GC.Collect()

            CrystalReportViewer1.ReportSource = Nothing

            CrystalReportViewer1.Refresh()

            Me.Close()

        Catch

            ' Releases the file-loaded report before the viewer falls back to the in-memory one.
            oRS.Close()
            oRS.Dispose()
            CrystalReportViewer1.ReportSource = objXrpFilter

            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()

        End Try
    End Sub
End Class
