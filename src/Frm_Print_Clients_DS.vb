' Fills the Z_Clients table from the database and shows it in the on-screen Crystal viewer through
' the embedded report. Unlike the printing forms, nothing is sent to a printer and the form stays
' open.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Clients_DS
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Clients_DS
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Clients_DS_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)
        LayoutConfigFromMain(Me)

        con = New SqlClient.SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim adp As New SqlClient.SqlDataAdapter
        Dim cmdBuilder As New SqlClient.SqlDataAdapter

        adp.SelectCommand = New SqlClient.SqlCommand
        adp.SelectCommand.Connection = con
        adp.SelectCommand.CommandText = "select * from Z_Clients "
        Dim ds1 As New DataSet1
        ' Fill opens and closes the connection itself, so con is never opened explicitly.
        adp.Fill(ds1, "Z_Clients")

        objDataView = New DataView(ds1.Tables("Z_Clients"))

        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub

End Class
