' Loads receipt data and prints it through CR_Payment_Voucher_DS.rpt on Frm_Main.Printer_Cashier
' as soon as the form loads, closing the form on success. If any step inside the Try throws, the
' form stays open and shows the same rows through the compiled CR_Payment_Voucher_DS instance
' bound to objXrpFilter before the Try.
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Payment_Simple
    Dim con As SqlConnection
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Payment_Voucher_DS
    Public receiver As String

    Private Sub Frm_Print_Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        Dim adp1 As New SqlDataAdapter()
        Dim adp2 As New SqlDataAdapter()
        adp1.SelectCommand = New SqlCommand()
        adp1.SelectCommand.Connection = con
        ' Comma-joined tables with no WHERE clause return every combination of rows. For example,
        ' one receipt, three detail rows and one Display row give 3 rows, and any empty table
        ' gives none.
        adp1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim DS1 As New DataSet1
        adp1.Fill(DS1, "Invoice_DT")
        objDataView = New DataView(DS1.Tables("Invoice_DT"))
        objXrpFilter.SetDataSource(objDataView)
        ' Starts as Nothing and is only created inside the Try, so the Catch must check it before
        ' closing a report that was never built.
        Dim Report As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing
        Try
            Report = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            Report.Load(Frm_Main.Crystal_Report & "CR_Payment_Voucher_DS.rpt")
            Report.SetDataSource(objDataView)
            Report.Refresh()
            Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
            Dim pageSettings As New System.Drawing.Printing.PageSettings()
            printerSettings.PrinterName = Frm_Main.Printer_Cashier

            Report.PrintToPrinter(printerSettings, pageSettings, False)
            Report.Close()
            Report.Dispose()
            Report.Close()
            Report.Dispose()
            System.GC.Collect()


            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.Refresh()
            Me.Close()
        Catch
            If Report IsNot Nothing Then
                Report.Close()
                Report.Dispose()
            End If

            CrystalReportViewer1.ReportSource = objXrpFilter
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()


        End Try
    End Sub
End Class
