' Prints and exports a dashboard summary. On load it copies the totals and date range shown on the
' dashboard form into a one-row table of strings. It binds that table to both dashboard report
' variants and shows the one picked by the Name app setting. The email button exports that same
' variant to a timestamped PDF and opens the folder, so it relies on the load handler having bound
' the data first.
Imports System.IO
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Public Class Frm_Print_Dashboard
    Dim objXrpFilter As New CR_Dashboard
    Dim objXrpFilter_Cartel_Cyprus As New CR_Dashboard_Cartel_Cyprus

    Private Sub Frm_Print_Dashboard_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        Try

            ' Values are taken as displayed text, formatting included, from the dashboard form's
            ' default instance, so its current figures are what get printed.
            Dim valSalesGross As String = Frm_Dashboard.T_Sales_Gross_Sales.Text
            Dim valReturns As String = Frm_Dashboard.T_Total_Returns.Text
            Dim valSalesAfterReturns As String = Frm_Dashboard.T_Sales_After_Returns.Text
            Dim valExpensesUSD As String = Frm_Dashboard.T_Expense_USD.Text
            Dim valClientReceiptVoucherCash As String = Frm_Dashboard.T_Total_MAIN_Cash.Text
            Dim valClientReceiptVoucherCreditCard As String = Frm_Dashboard.T_Total_USD_Visa.Text
            Dim valSupplierPaymentVoucherCash As String = Frm_Dashboard.T_PMT_USD_Cash.Text
            Dim valClientPaymentVoucherCash As String = Frm_Dashboard.T_C_PMT_USD_Cash.Text
            Dim valTotalTax As String = Frm_Dashboard.T_Total_Tax.Text
            Dim valfrom As String = Frm_Dashboard.DTP_From.Text
            Dim valto As String = Frm_Dashboard.DTP_TO.Text
            Dim dt As New DataTable()
            dt.Columns.Add("grossSales", GetType(String))
            dt.Columns.Add("returns", GetType(String))
            dt.Columns.Add("salesAfterReturns", GetType(String))
            dt.Columns.Add("expenses", GetType(String))
            dt.Columns.Add("clientReceiptVoucherCash", GetType(String))
            dt.Columns.Add("clientReceiptVoucherCreditCard", GetType(String))
            dt.Columns.Add("supplierPaymentVoucherCash", GetType(String))
            dt.Columns.Add("clientPaymentVoucherCash", GetType(String))
            dt.Columns.Add("totalTax", GetType(String))
            dt.Columns.Add("fromdate", GetType(String))
            dt.Columns.Add("todate", GetType(String))

            ' Arguments are positional and must follow the column order added above; for example,
            ' the ninth value fills totalTax.
            dt.Rows.Add(valSalesGross, valReturns, valSalesAfterReturns, valExpensesUSD, valClientReceiptVoucherCash, valClientReceiptVoucherCreditCard, valSupplierPaymentVoucherCash, valClientPaymentVoucherCash, valTotalTax, valfrom, valto)
            ' Both reports get the same table so either can be shown or exported later. The table
            ' name must exist in each report's design.
            objXrpFilter.Database.Tables("DataTableHavingValuesOfAnotherReport").SetDataSource(dt)
            objXrpFilter_Cartel_Cyprus.Database.Tables("DataTableHavingValuesOfAnotherReport").SetDataSource(dt)

            ' Comparing the Name setting with one fixed company name picks the variant. Any other
            ' value, or a missing setting, falls through to the standard report.
            If ConfigurationManager.AppSettings.Get("Name") = "Harbor Goods Ltd" Then
                CrystalReportViewer1.ReportSource = objXrpFilter_Cartel_Cyprus
            Else
                CrystalReportViewer1.ReportSource = objXrpFilter
            End If

            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()

        Catch ex As Exception
            ' Any failure while reading, binding or selecting the report is only written to debug
            ' output, and the viewer is left without a report.
            Debug.Print(ex.Message)
        End Try
    End Sub

    Private Sub B_Email_Click(sender As Object, e As EventArgs) Handles B_Email.Click
        Dim invoicePath = ConfigurationManager.AppSettings.Get("Invoice_Directory")

        If (Not IO.Directory.Exists(invoicePath)) Then
            IO.Directory.CreateDirectory(invoicePath)
        End If
        ' The folder setting is concatenated directly, so it must end with a path separator. The
        ' file name adds a 14-digit stamp of year, month, day, hour, minute and second.
        invoicePath += "REPORT_" & Now.ToString("yyyyMMddHHmmss") & ".pdf"

        Dim objExportOptions As ExportOptions
        Dim objDfDestinationOpts As New DiskFileDestinationOptions
        Dim objPdfFormatOpts As New PdfRtfWordFormatOptions
        objDfDestinationOpts.DiskFileName = invoicePath

        ' This uses the same selection rule as on load, so the exported PDF matches the report the
        ' viewer shows.
        If ConfigurationManager.AppSettings.Get("Name") = "Harbor Goods Ltd" Then
            With objXrpFilter_Cartel_Cyprus
                objExportOptions = .ExportOptions
                With objExportOptions
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = objDfDestinationOpts
                    .FormatOptions = objPdfFormatOpts
                End With
                .Export()
            End With
        Else
            With objXrpFilter
                objExportOptions = .ExportOptions
                With objExportOptions
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = objDfDestinationOpts
                    .FormatOptions = objPdfFormatOpts
                End With
                .Export()
            End With
        End If

        ' This opens the configured folder in the system shell, not the exported file.
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))

    End Sub


End Class
