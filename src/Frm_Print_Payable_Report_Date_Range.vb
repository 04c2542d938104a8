' Shows the Z_Receivables table in the form's viewer, with no direct printing. The rows are read
' into a DataSet1, wrapped in a DataView and bound to one of two compiled report classes chosen
' from configuration.
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Print_Payable_Report_Date_Range
    Dim con As SqlConnection
    Public receiver As String
    Dim objDataView As DataView
    ''' <summary>
    ''' Both report instances are created with the form, whichever one the configuration later
    ''' selects.
    ''' </summary>
    Dim objXrpFilter As New CR_Payables_Date_Range
    Dim objXrpFilter_T1 As New CR_Payables_Date_Range_Template1
    Private Sub Frm_Print_Payable_Report_Date_Range_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        Dim ds1 As DataSet1


        Me.con = New SqlConnection

        Me.con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        Dim cmd1 As New SqlDataAdapter
        Dim cmd2 As New SqlDataAdapter
        cmd1.SelectCommand = New SqlCommand
        cmd1.SelectCommand.Connection = Me.con
        cmd1.SelectCommand.CommandText = "select * from Z_Receivables  "
        ds1 = New DataSet1
        cmd1.Fill(ds1, "Z_Receivables")
        objDataView = New DataView(ds1.Tables("Z_Receivables"))

        ' Only the exact value Template1 picks the template report. Any other value, or a missing
        ' key (which returns Nothing), falls back to CR_Payables_Date_Range.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Crystal Reports Template") = "Template1" Then
            objXrpFilter_T1.SetDataSource(objDataView)
            Me.CrystalReportViewer1.ReportSource = objXrpFilter_T1
        Else
            objXrpFilter.SetDataSource(objDataView)
            Me.CrystalReportViewer1.ReportSource = objXrpFilter
        End If

        Me.CrystalReportViewer1.Refresh()
        Me.CrystalReportViewer1.RefreshReport()

    End Sub
End Class
