' Loads the consultation rows for one reference number, joined with their client and with Display,
' and binds them to the embedded report. It then loads CR_TEST.rpt from the configured report
' folder, prints it straight to the second orders printer and closes the form. Reference_Number
' must be set before the form is shown.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Print_Test
    Private objDataView As DataView
    Private objXrpFilter As New CR_TEST
    Dim con As SqlConnection
    Public receiver As String
    Public Reference_Number As String
    Private Sub Frm_Print_Test_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)


        con = New SqlConnection()
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim sda As SqlDataAdapter = New SqlDataAdapter
        Dim daVideos As New SqlDataAdapter

        sda.SelectCommand = New SqlCommand
        sda.SelectCommand.Connection = con

        ' Display is joined with no condition, so each matching consultation row appears once for
        ' every Display row.
        sda.SelectCommand.CommandText = "select * from Client_Consultations cc,clients c,Display where c.id=cc.C_ID and cc.reference_Number=@Reference_Number"
        ' A Nothing reference is sent as an empty string, not as a null parameter.
        sda.SelectCommand.Parameters.AddWithValue("@Reference_Number", If(Reference_Number, ""))

        Dim dsVideos As New DataSet1
        sda.Fill(dsVideos, "Client_Consultations")
        objDataView = New DataView(dsVideos.Tables("Client_Consultations"))
        objXrpFilter.SetDataSource(objDataView)

        Dim CryRpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        Try
            ' The path is built by plain concatenation, so Crystal_Report must end with a path
            ' separator.
            CryRpt.Load(Frm_Main.Crystal_Report & "CR_TEST.rpt")

            CryRpt.SetDataSource(objDataView)
            CryRpt.Refresh()

            Dim Printer2 As New System.Drawing.Printing.PrinterSettings
            Dim Pset2 As New System.Drawing.Printing.PageSettings
            Printer2.PrinterName = Frm_Main.Printer_Orders_2

            ' The False argument keeps the report's own page layout instead of reformatting it to
            ' Pset2.
            CryRpt.PrintToPrinter(Printer2, Pset2, False)
        Finally
            CryRpt.Dispose()
            CryRpt.Close()
        End Try
        GC.Collect()
        ' The form closes within Load, so it is never shown to the user.
        Me.Close()

    End Sub
End Class
