' Prints the Order_Buffer_P1_C1 rows as soon as the form loads. The rows go into a DataSet1 and
' are bound to a report file loaded from disk. That report is sent to the order printer, and then
' the form closes itself. If any report or printing step throws, the compiled CR_P1_C1 report
' shows the same data in the viewer. Every close of the form adds one to
' Frm_Main.Print_Jobs_Count.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Print_P1_C1
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_P1_C1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)

        Dim ds1 As DataSet1

        Me.con = New SqlConnection

        ' The first appSettings entry is taken as the connection string, so its position in the
        ' config file matters. Fill opens and closes the connection by itself.
        Me.con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        Dim cmd1 As New SqlDataAdapter
        cmd1.SelectCommand = New SqlCommand
        cmd1.SelectCommand.Connection = Me.con
        cmd1.SelectCommand.CommandText = "select * from Order_Buffer_P1_C1 "
        ds1 = New DataSet1
        ' Fill sits outside the Try, so a database error leaves Load rather than reaching the
        ' viewer fallback.
        cmd1.Fill(ds1, "Order_Buffer_P1_C1")

        Dim Crp As ReportDocument = Nothing
        Try
            Crp = New ReportDocument
            ' Crystal_Report is joined directly to the file name, so it must already end with a
            ' path separator.
            Crp.Load(Frm_Main.Crystal_Report & "CR_P1_C1.rpt")
            Crp.SetDataSource(ds1)
            Crp.Refresh()
            Dim printerSettings As New System.Drawing.Printing.PrinterSettings
            Dim pageSettings As New System.Drawing.Printing.PageSettings
            printerSettings.PrinterName = Frm_Main.Printer_Orders_1

            Crp.PrintToPrinter(printerSettings, pageSettings, False)
            Crp.Close()
            Crp.Dispose()
            Me.Close()
        Catch
            If Crp IsNot Nothing Then
                Crp.Close()
                Crp.Dispose()
            End If
            Dim cr As New CR_P1_C1

            Dim dv = New DataView(ds1.Tables("Order_Buffer_P1_C1"))
            cr.SetDataSource(dv)
            Me.CrystalReportViewer1.ReportSource = cr
            Me.CrystalReportViewer1.Refresh()
            Me.CrystalReportViewer1.RefreshReport()
        End Try


    End Sub

    Private Sub Frm_Print_P1_C1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' This also runs when the user closes the fallback viewer, so the count rises whether or
        ' not anything reached the printer.
        Frm_Main.Print_Jobs_Count += 1
    End Sub
End Class
