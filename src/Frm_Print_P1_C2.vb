' Reads every row of Order_Buffer_P1_C2 into a typed DataSet1, binds it to the CR_P1_C2.rpt file
' under Frm_Main.Crystal_Report, and sends it to Frm_Main.Printer_Orders_1 during Load. Success
' closes the form, while any exception inside the Try falls back to the compiled CR_P1_C2 class in
' the embedded viewer. Each close of the form adds one to Frm_Main.Print_Jobs_Count, whether it
' follows a print or the user dismissing the viewer.
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Configuration
''' <summary>
''' Loads the P1_C2 order buffer into CR_P1_C2.rpt and closes itself before the form is ever shown.
''' If printing fails, it shows the report in the viewer instead and stays open.
''' </summary>
Public Class Frm_Print_P1_C2
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_P1_C2_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        ' Uses the value of the first appSettings entry as the connection string; Fill opens the
        ' connection itself and closes it again afterwards.
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        Dim adp1 As New SqlDataAdapter()
        adp1.SelectCommand = New SqlCommand()
        adp1.SelectCommand.Connection = con
        adp1.SelectCommand.CommandText = "select * from Order_Buffer_P1_C2 "
        Dim DS1 As New DataSet1
        adp1.Fill(DS1, "Order_Buffer_P1_C2")

        Dim Report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            ' The path is a plain concatenation, so Crystal_Report must already end with a
            ' directory separator.
            Report.Load(Frm_Main.Crystal_Report & "CR_P1_C2.rpt")

            Report.SetDataSource(DS1)
            Report.Refresh()

            Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
            Dim pageSettings As New System.Drawing.Printing.PageSettings()
            printerSettings.PrinterName = Frm_Main.Printer_Orders_1
            Report.PrintToPrinter(printerSettings, pageSettings, False)
            Report.Close()
            Report.Dispose()
            Me.Close()
        Catch
            Report.Close()
            Report.Dispose()
            Dim cr As New CR_P1_C2
            cr.SetDataSource(New DataView(DS1.Tables("Order_Buffer_P1_C2")))
            CrystalReportViewer1.ReportSource = cr
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End Try
    End Sub

    Private Sub Frm_Print_P1_C2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Frm_Main.Print_Jobs_Count += 1
    End Sub
End Class
