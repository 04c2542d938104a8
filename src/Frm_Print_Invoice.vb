' Prints a standard invoice to the cashier printer when the form opens, and counts each closing of
' the form as a print job. The load handler fills the "Invoice_DT" table, loads the report file
' and prints it, then closes the form itself on success. On any exception the form stays open and
' previews a compiled report bound to the same data. The count still rises when the user later
' closes that preview.
Imports System.Data.SqlClient.SqlConnection
Imports System.Data.OleDb
Imports System.Configuration
Public Class Frm_Print_Invoice
    Dim con As SqlClient.SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Invoice_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        Dim Adapter1 As New SqlClient.SqlDataAdapter
        Adapter1.SelectCommand = New SqlClient.SqlCommand
        Adapter1.SelectCommand.Connection = con

        Adapter1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim DS1 As New DataSet1
        Adapter1.Fill(DS1, "Invoice_DT")

        ' Starts as Nothing so the Catch block can tell whether the report object was ever created
        ' before closing it.
        Dim X As CrystalDecisions.CrystalReports.Engine.ReportDocument = Nothing

        Try
            X = New CrystalDecisions.CrystalReports.Engine.ReportDocument
            X.Load(Frm_Main.Crystal_Report & "CR_Invoice_DS.rpt")
            ' The whole typed DataSet is bound here, whereas the fallback below binds a DataView
            ' over its "Invoice_DT" table.
            X.SetDataSource(DS1)
            X.Refresh()
            Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings()
            Dim PageSettings As New System.Drawing.Printing.PageSettings()
            PrinterSettings.PrinterName = Frm_Main.Printer_Cashier   'Get printer name
            X.PrintToPrinter(PrinterSettings, PageSettings, False)
            X.Close()
            X.Dispose()
            X = Nothing
            GC.Collect()
            CrystalReportViewer1.ReportSource = Nothing
            Me.CrystalReportViewer1.Refresh()
            Me.Close()
        Catch
            If X IsNot Nothing Then
                X.Close()
                X.Dispose()
            End If
            ' A fresh compiled report is built so the preview does not depend on the run-time
            ' report object that failed.
            Dim XS As New CR_Invoice_DS()
            Dim objDataView1 As New System.Data.DataView(DS1.Tables("Invoice_DT"))
            XS.SetDataSource(objDataView1)
            CrystalReportViewer1.ReportSource = XS
            Me.CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End Try

    End Sub

    Private Sub Frm_Print_Invoice_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Runs on every close, including the automatic one right after a successful print in the
        ' load handler.
        Frm_Main.Print_Jobs_Count += 1
    End Sub
End Class
