' Reads all of Z_Receivables into a typed DataSet1 and shows it through the compiled CR_Payments
' report in the embedded viewer. Unlike the other print forms, it sends nothing to a printer and
' never closes itself, so the form stays on screen until the user closes it.
Imports CrystalDecisions.Shared
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Payments
    Dim con As SqlConnection
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Payments
    Public receiver As String

    Private Sub Frm_Print_Payments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        Dim adp1 As New SqlDataAdapter()
        Dim adp2 As New SqlDataAdapter()
        adp1.SelectCommand = New SqlCommand()
        adp1.SelectCommand.Connection = con
        adp1.SelectCommand.CommandText = "select * from Z_Receivables  "
        Dim DS1 As New DataSet1
        adp1.Fill(DS1, "Z_Receivables")
        objDataView = New DataView(DS1.Tables("Z_Receivables"))
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub

End Class
