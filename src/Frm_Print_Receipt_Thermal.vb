' Prints a receipt or a gift voucher straight to the cashier printer as the form loads, then
' closes the form. If printing fails, it shows the receipt in the viewer instead. The same
' three-table query used by the dynamic receipt form fills one data view. That view feeds both the
' typed receipt report used for the fallback and a report file loaded from the
' Frm_Main.Crystal_Report folder. The receiver field, which must be set before the form is shown,
' picks which file is printed.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Print_Receipt_Thermal
    Dim objDataView As DataView

    ''' <summary>
    ''' A typed report that is bound to the data in Load but displayed only when printing throws.
    ''' </summary>
    Dim objXrpFilter As New CR_Receipt_Thermal_DS
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Receipt_Thermal_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        Dim da As SqlDataAdapter
        Dim sda As SqlDataAdapter
        Dim myds As DataSet1
        myds = New DataSet1
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        da = New SqlDataAdapter
        sda = New SqlDataAdapter
        da.SelectCommand = New SqlCommand
        da.SelectCommand.Connection = con
        da.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "

        da.Fill(myds, "Invoice_DT")

        objDataView = New DataView(myds.Tables("Invoice_DT"))

        objXrpFilter.SetDataSource(objDataView)

        Dim report As New ReportDocument()
        Try
            ' Only the exact value Gift selects the voucher layout; any other value, including
            ' Nothing, prints the thermal receipt.
            If receiver = "Gift" Then
                report.Load(Frm_Main.Crystal_Report & "CR_Gift_Voucher.rpt")
            Else
                report.Load(Frm_Main.Crystal_Report & "CR_Receipt_Thermal_DS.rpt")
            End If

            report.SetDataSource(objDataView)
            report.Refresh()

            Dim PrinterSettings As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings
            Dim PageSettings As System.Drawing.Printing.PageSettings = New System.Drawing.Printing.PageSettings

            ' The printer is chosen by name from Frm_Main.Printer_Cashier, and the False passed
            ' below turns off collation.
            PrinterSettings.PrinterName = Frm_Main.Printer_Cashier
            report.PrintToPrinter(PrinterSettings, PageSettings, False)  'prints rpt file to the selected printer

            report.Close()
            report.Dispose()

            report.Close()
            report.Dispose()

            GC.Collect()

            CrystalReportViewer1.ReportSource = Nothing

            CrystalReportViewer1.Refresh()
            ' Closing here on success means the user never sees the form.
            Me.Close()

        Catch ex1 As Exception
            ' After any failure during loading or printing, the typed report is shown instead, so
            ' the receipt can still be viewed.
            CrystalReportViewer1.ReportSource = objXrpFilter
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
            report.Dispose()
        End Try
    End Sub
End Class
