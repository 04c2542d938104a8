' Shows the receipt data in the form's viewer through the compiled CR_Payment_Voucher_A4_DS
' report, with no direct printing. A three-table query fills the Invoice_DT table of a DataSet1,
' which is wrapped in a DataView and bound to the report.
Imports System.Data
Imports System.Data.OleDb
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Print_Payment_Voucher_A4
    Dim con As SqlConnection
    Public receiver As String
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Payment_Voucher_A4_DS
    Private Sub Frm_Print_Payment_Voucher_A4_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        Dim ds1 As DataSet1


        Me.con = New SqlConnection

        Me.con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


        Dim cmd1 As New SqlDataAdapter
        Dim cmd2 As New SqlDataAdapter
        cmd1.SelectCommand = New SqlCommand
        cmd1.SelectCommand.Connection = Me.con
        ' With no join condition, the result holds every combination of rows from the three
        ' tables.
        cmd1.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        ds1 = New DataSet1
        cmd1.Fill(ds1, "Invoice_DT")
        objDataView = New DataView(ds1.Tables("Invoice_DT"))

        objXrpFilter.SetDataSource(objDataView)
        Me.CrystalReportViewer1.ReportSource = objXrpFilter

        Me.CrystalReportViewer1.Refresh()
        Me.CrystalReportViewer1.RefreshReport()

    End Sub

    ''' <summary>
    ''' When the viewer control loads, the language switch and layout setup run again over the whole
    ''' form.
    ''' </summary>
    Private Sub CrystalReportViewer1_Load(sender As System.Object, e As System.EventArgs) Handles CrystalReportViewer1.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)
    End Sub
End Class
