' Loads the same three-table query as the other quotation forms into a view and shows it in the
' viewer through one of two built-in report layouts, chosen from the configured name. Nothing is
' printed or exported here; the user works from the viewer.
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
Public Class Frm_Print_Quotation_A4
    Dim objDataView As DataView
    Dim objXrpFilter1 As New CR_Quotation_A4
    Dim objXrpFilter2 As New CR_Quotation_TorroVia
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Quotation_A4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Fill opens and closes this connection by itself, so it is never opened explicitly.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim objAdapter1 As New SqlDataAdapter
        Dim objAdapter2 As New SqlDataAdapter
        objAdapter1.SelectCommand = New SqlCommand
        objAdapter1.SelectCommand.Connection = con
        objAdapter1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim objDataset1 As New DataSet1
        ' The rows go into a table named Invoice_DT inside the typed dataset, and the view wraps
        ' that table.
        objAdapter1.Fill(objDataset1, "Invoice_DT")
        objDataView = New DataView(objDataset1.Tables("Invoice_DT"))
        '---------------
        If ConfigurationManager.AppSettings.Get("Name") = "A-Marine" Then
            objXrpFilter2.SetDataSource(objDataView)
            CrystalReportViewer1.ReportSource = objXrpFilter2
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        Else
            objXrpFilter1.SetDataSource(objDataView)
            CrystalReportViewer1.ReportSource = objXrpFilter1
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End If
    End Sub
End Class
