' Reads one of two P2 order buffer tables, chosen by the Appointment app setting, and prints it
' through CR_P2_C1.rpt on Frm_Main.Printer_Orders_2 while the form loads. One DataView feeds both
' the file-loaded report used for printing and the compiled CR_P2_C1 instance held in
' objXrpFilter. That instance is bound before the Try, so the fallback viewer needs no further
' data work.
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.Configuration
''' <summary>
''' Prints the P2 order buffer the submit wrote (Order_Buffer_P2_C1 with appointments on,
''' Order_Buffer_P2_C2 without) to the second order printer. If any step fails, it shows the
''' report in the viewer instead and stays open.
''' </summary>
Public Class Frm_Print_P2_C1
    Dim con As SqlConnection
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_P2_C1
    Public receiver As String

    Private Sub Frm_Print_P2_C1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        Dim adp1 As New SqlDataAdapter()
        Dim adp2 As New SqlDataAdapter()
        adp1.SelectCommand = New SqlCommand()
        adp1.SelectCommand.Connection = con
        ' Only the exact string True selects the appointment buffer. A missing key, for which Get
        ' returns Nothing, or any other value selects Order_Buffer_P2_C2.
        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            adp1.SelectCommand.CommandText = "select * from Order_Buffer_P2_C1 "
        Else
            adp1.SelectCommand.CommandText = "select * from Order_Buffer_P2_C2 "
        End If
        Dim DS1 As New DataSet1
        ' Both queries fill the table named Order_Buffer_P2_C1, so the DataView and the report see
        ' one table name whichever buffer was read.
        adp1.Fill(DS1, "Order_Buffer_P2_C1")
        objDataView = New DataView(DS1.Tables("Order_Buffer_P2_C1"))
        objXrpFilter.SetDataSource(objDataView)
        Dim Report As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            Report.Load(Frm_Main.Crystal_Report & "CR_P2_C1.rpt")
            Report.SetDataSource(objDataView)
            Report.Refresh()
            Dim printerSettings As New System.Drawing.Printing.PrinterSettings()
            Dim pageSettings As New System.Drawing.Printing.PageSettings()
            printerSettings.PrinterName = Frm_Main.Printer_Orders_2

            Report.PrintToPrinter(printerSettings, pageSettings, False)
            Report.Close()
            Report.Dispose()
            System.GC.Collect()


            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.Refresh()
            Me.Close()
        Catch
            Report.Close()
            Report.Dispose()

            CrystalReportViewer1.ReportSource = objXrpFilter
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()


        End Try
    End Sub
End Class
