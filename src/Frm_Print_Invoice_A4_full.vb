' Reads all rows selected from Z_Receipt, Z_receipt_Details and Display into DataSet1's Invoice_DT
' table and shows them in the viewer, choosing the layout from the Name app setting. Each branch
' binds a new report object to a DataView over that table and then refreshes the viewer.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Print_Invoice_A4_Full
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Invoice_A4_Full_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con = New SqlConnection
        ' The first appSettings entry is used as the connection string, and Fill opens and closes
        ' the connection on its own.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim dad As New SqlDataAdapter
        dad.SelectCommand = New SqlCommand
        dad.SelectCommand.Connection = con
        dad.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim rec As New DataSet1
        dad.Fill(rec, "Invoice_DT")
        ' TorroVia and GALLEDEX get the same layouts as in Frm_Print_Invoice_A4, so the Full
        ' layout appears only for any other Name value, including a missing one.
        If ConfigurationManager.AppSettings.Get("Name") = "TorroVia" Then
            Dim obj As New CR_Invoice_TorroVia
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        ElseIf ConfigurationManager.AppSettings.Get("Name") = "GALLEDEX" Then
            Dim obj As New CR_Invoice_Galledex
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        Else
            Dim obj As New CR_Invoice_A4_DS_Full
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End If
    End Sub
End Class
