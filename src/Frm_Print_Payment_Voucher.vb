' Reads receipt data into a DataSet1 and prints it at once on the cashier printer through the
' CR_PV_DS.rpt file, then closes the form. The compiled CR_PV_DS report is bound to the same
' DataView before printing is tried. If loading or printing then throws, that report is shown in
' the viewer without reading the data again.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Print_Payment_Voucher
    Dim con As SqlConnection
    Public receiver As String
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_PV_DS
    Private Sub Frm_Print_Payment_Voucher_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        Dim ds1 As DataSet1


        Me.con = New SqlConnection

        Me.con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        Dim cmd1 As New SqlDataAdapter
        Dim cmd2 As New SqlDataAdapter
        cmd1.SelectCommand = New SqlCommand
        cmd1.SelectCommand.Connection = Me.con
        ' The three tables are listed with no join condition, so each row of one is paired with
        ' every row of the others. For example, 2 receipts, 3 detail rows and 1 display row give 6
        ' rows.
        cmd1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        ds1 = New DataSet1
        cmd1.Fill(ds1, "Invoice_DT")
        objDataView = New DataView(ds1.Tables("Invoice_DT"))

        objXrpFilter.SetDataSource(objDataView)

        ' Created before the Try, so the Catch can close it even when Load fails.
        Dim Crp As New ReportDocument
        Try
            Crp.Load(Frm_Main.Crystal_Report & "CR_PV_DS.rpt")
            Crp.SetDataSource(objDataView)
            Crp.Refresh()
            Dim printerSettings As New System.Drawing.Printing.PrinterSettings
            Dim pageSettings As New System.Drawing.Printing.PageSettings
            printerSettings.PrinterName = Frm_Main.Printer_Cashier
            Crp.PrintToPrinter(printerSettings, pageSettings, False)
            Crp.Close()
            Crp.Dispose()
            Crp.Close()
            Crp.Dispose()
            GC.Collect()
            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.Refresh()
            Me.Close()
        Catch

            Crp.Close()
            Crp.Dispose()
            Me.CrystalReportViewer1.ReportSource = objXrpFilter
            Me.CrystalReportViewer1.Refresh()
            Me.CrystalReportViewer1.RefreshReport()
        End Try


    End Sub
End Class
