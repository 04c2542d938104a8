' Loads rows from the Z_Receipt, Z_receipt_Details and Display tables into a typed dataset and
' shows them in the consignment A4 Crystal report when the form opens. The load handler does all
' the work, and the report object, view and connection are kept in fields.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Consignment_A4

    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Consignment_A4
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Consignment_A4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        Dim cmd_Report_Q1 As New SqlDataAdapter
        Dim cmd_Report_Q2 As New SqlDataAdapter
        con = New SqlConnection
        ' Index 0 takes whichever app setting comes first in the config file, so that entry must
        ' hold the connection string.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        cmd_Report_Q1.SelectCommand = New SqlCommand
        cmd_Report_Q1.SelectCommand.Connection = con
        cmd_Report_Q1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "

        Dim ds_Q_1 As New DataSet1
        ' Fill opens and closes the still-closed connection itself. The rows land in the dataset's
        ' Invoice_DT table, and that name must match the lookup below.
        cmd_Report_Q1.Fill(ds_Q_1, "Invoice_DT")


        objDataView = New DataView(ds_Q_1.Tables("Invoice_DT"))

        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

    End Sub
End Class
