' Loads every row of Z_Stock into a typed dataset, wraps the table in a DataView as the data
' source of the stock-quantity report and shows it in the viewer when the form loads. Unlike the
' other print forms, it applies no language or layout settings.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Stock_Qty
    Private objDataView As DataView
    Private objXrpFilter As New CR_Stock_Qty
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Stock_Qty_Load(sender As Object, e As EventArgs) Handles Me.Load
        con = New SqlConnection()
        ' This is the first appSettings entry, taken by position.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim sda As SqlDataAdapter = New SqlDataAdapter
        Dim daVideos As New SqlDataAdapter

        sda.SelectCommand = New SqlCommand
        sda.SelectCommand.Connection = con

        sda.SelectCommand.CommandText = "select * from Z_Stock  "
        Dim dsVideos As New DataSet1
        sda.Fill(dsVideos, "Z_Stock")
        objDataView = New DataView(dsVideos.Tables("Z_Stock"))
        objXrpFilter.SetDataSource(objDataView)

        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
End Class
