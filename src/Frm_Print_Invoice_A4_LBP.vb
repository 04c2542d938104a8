' Reads all rows selected from Z_Receipt, Z_receipt_Details and Display into the Invoice_DT table
' and always shows them in the viewer with the fixed CR_Invoice_A4_DS_LBP layout.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Print_Invoice_A4_LBP
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Invoice_A4_LBP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        con = New SqlConnection
        ' The first appSettings entry acts as the connection string; Fill opens and closes the
        ' connection itself.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim dad As New SqlDataAdapter
        dad.SelectCommand = New SqlCommand
        dad.SelectCommand.Connection = con
        dad.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim rec As New DataSet1
        dad.Fill(rec, "Invoice_DT")
        Dim obj As New CR_Invoice_A4_DS_LBP
        Dim dvr As DataView
        dvr = New DataView(rec.Tables("Invoice_DT"))
        obj.SetDataSource(dvr)
        CrystalReportViewer1.ReportSource = obj
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
End Class
