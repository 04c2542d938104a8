' Loads every row of a three-table query into a view and tries to print it silently on the cashier
' printer through a report file loaded from disk, then closes the form. If loading or printing
' that file throws, the form stays open and shows the same data through the report class built
' into the program. The view is bound to that built-in report before the attempt, so the fallback
' needs no extra setup.
Imports System.Configuration
Imports System.Data
Imports System.Data.SqlClient
Imports Newtonsoft.Json
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Public Class Frm_Print_Quotation
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Quote_DS
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Quotation_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken by position as the first application setting, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim objAdapter1 As New SqlDataAdapter
        Dim objAdapter2 As New SqlDataAdapter
        objAdapter1.SelectCommand = New SqlCommand
        objAdapter1.SelectCommand.Connection = con
        ' With three tables and no join condition, every combination of rows comes back; for
        ' example 2 receipts, 5 detail rows and 1 display row give 10 rows.
        objAdapter1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim objDataset1 As New DataSet1
        objAdapter1.Fill(objDataset1, "Invoice_DT")
        objDataView = New DataView(objDataset1.Tables("Invoice_DT"))
        '---------------
        objXrpFilter.SetDataSource(objDataView)
        Dim crp As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            crp.Load(Frm_Main.Crystal_Report & "CR_Quote_DS.rpt")
            crp.SetDataSource(objDataView)
            crp.Refresh()
            Dim pt As New Printing.PrinterSettings
            Dim ps As New Printing.PageSettings
            pt.PrinterName = Frm_Main.Printer_Cashier
            crp.PrintToPrinter(pt, ps, False)
            '-------------------------
            Me.Close()
        Catch
            ' Reached when the report file is missing, fails to load or cannot print.
            CrystalReportViewer1.ReportSource = objXrpFilter
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        Finally
            ' Runs on success and on fallback alike; the viewer uses the built-in report object,
            ' not crp.
            crp.Close()
            crp.Dispose()
        End Try

    End Sub
End Class
