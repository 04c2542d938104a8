' Prints a gift invoice to the cashier printer as soon as the form loads, and shows an on-screen
' preview instead if printing fails. The load handler fills the "Invoice_DT" table and wraps it in
' a DataView. It binds that view both to the compiled report in objXrpFilter and to a report file
' loaded at run time. Only the run-time report is printed, and objXrpFilter appears in the viewer
' only after an exception.
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.OleDb
Imports System.Configuration
Public Class Frm_Print_Gift_Invoice
    Dim objDataView As System.Data.DataView
    Dim objXrpFilter As New CR_Invoice_Gift_DS()
    Dim con As SqlClient.SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Gift_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection
        ' The first appSettings entry by position is used, so reordering the config file changes
        ' which database is read.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        Dim Adapter1 As New SqlClient.SqlDataAdapter
        Dim Adapter2 As New SqlClient.SqlDataAdapter
        Adapter1.SelectCommand = New SqlClient.SqlCommand
        Adapter1.SelectCommand.Connection = con


        Adapter1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim DS1 As New DataSet1
        ' Fill opens the still-closed connection itself and closes it again afterwards.
        Adapter1.Fill(DS1, "Invoice_DT")


        Me.objDataView = New System.Data.DataView(DS1.Tables("Invoice_DT"))
        objXrpFilter.SetDataSource(objDataView)

        Dim X As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            ' The folder prefix is joined directly to the file name, so it must already end with a
            ' path separator.
            X.Load(Frm_Main.Crystal_Report & "CR_Invoice_Gift_DS.rpt")
            X.SetDataSource(objDataView)
            X.Refresh()
            Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings()
            Dim PageSettings As New System.Drawing.Printing.PageSettings()
            PrinterSettings.PrinterName = Frm_Main.Printer_Cashier   'Get printer name
            X.PrintToPrinter(PrinterSettings, PageSettings, False)
            X.Close()

            X.Dispose()
            GC.Collect()
            CrystalReportViewer1.ReportSource = Nothing
            Me.CrystalReportViewer1.Refresh()
            Me.Close()
        Catch
            X.Dispose()
            CrystalReportViewer1.ReportSource = objXrpFilter
            Me.CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()

        End Try


    End Sub
End Class
