' Fills a typed data set with every row of Z_Receivables when the form opens and shows it in a
' Crystal Reports viewer. The connection string is the first appSettings entry.
Imports System.Configuration.ConfigurationManager
Imports System.Data.SqlClient
Public Class Frm_Print_Receivables

    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Receivables
    Dim con As SqlConnection
    Public receiver As String

    Private Sub Frm_Print_Receivables_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        Call LayoutConfigFromMain(Me)

        con = New SqlConnection()
        con.ConnectionString = AppSettings.[Get](0)

        Dim reader3 As New SqlDataAdapter()
        Dim SQL As New SqlDataAdapter()
        reader3.SelectCommand = New SqlCommand()
        reader3.SelectCommand.Connection = con
        reader3.SelectCommand.CommandText = "select * from Z_Receivables  "

        Dim dataSet1 As New DataSet1
        ' The table name given to Fill must match the name read back for the DataView below.
        reader3.Fill(dataSet1, "Z_Receivables")

        objDataView = New DataView(dataSet1.Tables!Z_Receivables)
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

    End Sub


End Class
