' When the form opens, it loads every row of Z_Clients into a typed DataSet1 and binds a DataView
' of it to a CR_Suppliers report. The CrystalReportViewer then displays that report.
Imports System.Data
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Print_Suppliers
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Suppliers()
    Dim con As SqlConnection

    Public receiver As String
    Private Sub Frm_Print_Suppliers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        con = New SqlConnection
        ' The connection string is the first appSettings entry, found by position rather than by
        ' key.
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        Dim Da As New SqlDataAdapter
        Dim Da2 As New SqlDataAdapter

        Da.SelectCommand = New SqlCommand
        Da.SelectCommand.Connection = con


        Da.SelectCommand.CommandText = "select * from Z_Clients  "

        Dim DsPurchases As New DataSet1
        Da.Fill(DsPurchases, "Z_Clients")
        ' The view has no filter or sort, so the report receives every row in the order it was
        ' returned.
        objDataView = New DataView(DsPurchases.Tables("Z_Clients"))

        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter

        'start report viewer

        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
        'end report viewer
    End Sub

End Class
