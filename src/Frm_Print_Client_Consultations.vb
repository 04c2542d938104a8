' Loads the consultation rows for one reference number and prints them straight to the orders
' printer through a Crystal report file, then closes the form without ever showing it. The caller
' must set Reference_Number before the form loads, because the query reads it only once, in Load.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Client_Consultations
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Client_Consultation
    Dim con As SqlConnection
    Public receiver As String
    Public Reference_Number As String
    Private Sub Frm_Print_Client_Consultations_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        con = New SqlClient.SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim adp As New SqlClient.SqlDataAdapter
        Dim cmdBuilder As New SqlClient.SqlDataAdapter

        adp.SelectCommand = New SqlClient.SqlCommand
        adp.SelectCommand.Connection = con
        ' Display is listed with no join condition, so each matched consultation row is repeated
        ' once for every row in Display.
        adp.SelectCommand.CommandText = "select * from Client_Consultations cc,clients c,Display where cc.reference_Number=@Reference_Number and c.id=cc.C_ID "
        ' A Nothing reference number is sent as an empty string rather than as a null parameter.
        adp.SelectCommand.Parameters.AddWithValue("@Reference_Number", If(Reference_Number, ""))

        Dim ds As New DataSet1
        adp.Fill(ds, "Client_Consultations")

        objDataView = New DataView(ds.Tables("Client_Consultations"))
        objXrpFilter.SetDataSource(objDataView)

        Dim report As New CrystalDecisions.CrystalReports.Engine.ReportDocument

        Try
            ' The report path is built by plain concatenation, so Frm_Main.Crystal_Report must end
            ' with a path separator.
            report.Load(Frm_Main.Crystal_Report & "CR_Client_Consultation.rpt")
            report.SetDataSource(objDataView)
            report.Refresh()
            Dim printerSettings_1 As New System.Drawing.Printing.PrinterSettings
            Dim printDoc_1 As New System.Drawing.Printing.PageSettings

            printerSettings_1.PrinterName = Frm_Main.Printer_Orders_2
            ' False keeps the report's own page layout instead of applying the PageSettings passed
            ' in.
            report.PrintToPrinter(printerSettings_1, printDoc_1, False)
        Finally
            report.Dispose()
            report.Close()
        End Try
        GC.Collect()

        CrystalReportViewer1.ReportSource = Nothing
        CrystalReportViewer1.Refresh()
        Me.Close()

    End Sub
 
End Class
