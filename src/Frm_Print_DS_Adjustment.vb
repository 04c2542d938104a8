' Shows every row of the Z_Adjustment table in the DS adjustment Crystal report when the form
' opens. It follows the same sequence as the consignment print form: read the connection setting,
' fill a typed dataset, wrap the table in a view, hand the view to the report and refresh the
' viewer.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_DS_Adjustment
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_DS_Adjustment
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_DS_Adjustment_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        Dim cmd_Report_Q1 As New SqlDataAdapter
        Dim cmd_Report_Q2 As New SqlDataAdapter
        con = New SqlConnection
        ' The connection string is read as the first app setting by position, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        cmd_Report_Q1.SelectCommand = New SqlCommand
        cmd_Report_Q1.SelectCommand.Connection = con
        cmd_Report_Q1.SelectCommand.CommandText = "select * from Z_Adjustment SC "

        Dim ds_Q_1 As New DataSet1
        ' The table name given to Fill must be the same one used on the next line to find the
        ' table for the view.
        cmd_Report_Q1.Fill(ds_Q_1, "Z_Adjustment")

        objDataView = New DataView(ds_Q_1.Tables("Z_Adjustment"))

        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
    Public Overridable Sub PrintToPrinter(ByVal nCopies As Integer, ByVal collated As Boolean, ByVal startPageN As Integer, ByVal endPageN As Integer)
    End Sub
End Class
