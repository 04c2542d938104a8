' Reads all rows selected from Z_Receipt, Z_receipt_Details and Display into a DataSet1 table
' named Invoice_DT and shows them in a Crystal Reports viewer, with the layout chosen by the Name
' app setting. Load also feeds the same rows into objXrpFilter, which the PDF and Word buttons
' export into the Invoice_Directory folder under a time-stamped name. The print button re-reads
' the rows, loads the viewer's layout from a file and prints it. Only Load sets con, so the print
' handler depends on Load having run first.
Imports System.Data.SqlClient
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration

Public Class Frm_Print_Invoice_A4
    ''' <summary>
    ''' Load fills this default-layout report whatever layout the viewer shows, and both exports
    ''' read from it, so exported files never use the TorroVia or GALLEDEX layout.
    ''' </summary>
    Private objXrpFilter As New CR_Invoice_A4_DS
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_Invoice_A4_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'FORM Language
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        '------------------------------------------------------------------------
        con = New SqlConnection
        ' The first appSettings entry is used as the connection string, so its position in the
        ' config file matters; Fill opens and closes the connection itself.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim dad As New SqlDataAdapter
        dad.SelectCommand = New SqlCommand
        dad.SelectCommand.Connection = con
        dad.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim rec As New DataSet1
        dad.Fill(rec, "Invoice_DT")
        objXrpFilter.SetDataSource(New DataView(rec.Tables("Invoice_DT")))
        ' TorroVia or GALLEDEX selects that layout; any other value, or a missing Name, falls
        ' through to CR_Invoice_A4_DS.
        If ConfigurationManager.AppSettings.Get("Name") = "TorroVia" Then
            Dim obj As New CR_Invoice_TorroVia
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        ElseIf ConfigurationManager.AppSettings.Get("Name") = "GALLEDEX" Then
            Dim obj As New CR_Invoice_Galledex
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        Else
            Dim obj As New CR_Invoice_A4_DS
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End If
    End Sub
    ''' <summary>
    ''' Data is re-read on click, and the file of the layout the viewer shows is printed; if that
    ''' fails, the viewer shows that layout with the data re-read.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim dad As New SqlDataAdapter
        dad.SelectCommand = New SqlCommand
        dad.SelectCommand.Connection = con
        dad.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "
        Dim rec As New DataSet1
        dad.Fill(rec, "Invoice_DT")
        Dim role1 As ReportDocument = New ReportDocument
        Try
            ' The path is Frm_Main.Crystal_Report joined directly to the embedded report's
            ' ResourceName, with no separator added; if the viewer's source is not a ReportClass,
            ' the cast throws and control goes to the Catch.
            role1.Load(Frm_Main.Crystal_Report & CType(CrystalReportViewer1.ReportSource, ReportClass).ResourceName)
            role1.SetDataSource(rec)
            role1.Refresh()
            Dim setting As System.Drawing.Printing.PrinterSettings = New System.Drawing.Printing.PrinterSettings()
            Dim pag_setting As System.Drawing.Printing.PageSettings = New System.Drawing.Printing.PageSettings()
            setting.PrinterName = Frm_Main.Printer_Cashier
            role1.PrintToPrinter(setting, pag_setting, False)
            role1.Close()
            role1.Dispose()
            GC.Collect()
            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.Refresh()
            Me.Close()
        Catch
            role1.Dispose()
            Dim obj As ReportClass = CrystalReportViewer1.ReportSource
            Dim dvr As DataView
            dvr = New DataView(rec.Tables("Invoice_DT"))
            obj.SetDataSource(dvr)
            CrystalReportViewer1.ReportSource = obj
            CrystalReportViewer1.Refresh()
            CrystalReportViewer1.RefreshReport()
        End Try
    End Sub

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        ' Export_To_PDF handles its own errors, so the folder still opens after a failed export.
        Dim x As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        Process.Start(x)
    End Sub

    Sub Export_To_PDF()
        Dim filenamee As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If System.IO.Directory.Exists(filenamee) = False Then
            System.IO.Directory.CreateDirectory(filenamee)
        End If
        ' The directory setting is joined to the name with no separator, so it must end with one;
        ' the stamp is 14 digits to the second, so two exports in the same second get the same
        ' name.
        filenamee = filenamee + "Inv" + Now.ToString("yyyyMMddHHmmss") + ".pdf"
        Try
            Dim Export_options_Invoice As ExportOptions
            Dim Export_Options_Destionation_Options_Invoice As New DiskFileDestinationOptions()
            Dim export_options_formats_PDF As New PdfRtfWordFormatOptions()
            Export_Options_Destionation_Options_Invoice.DiskFileName = filenamee
            Export_options_Invoice = objXrpFilter.ExportOptions
            With Export_options_Invoice
                .ExportDestinationType = CrystalDecisions.[Shared].ExportDestinationType.DiskFile
                .ExportFormatType = CrystalDecisions.[Shared].ExportFormatType.PortableDocFormat
                .DestinationOptions = Export_Options_Destionation_Options_Invoice
                .FormatOptions = export_options_formats_PDF
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            LocalizedMsgBox(ex.ToString())
        End Try
    End Sub

    Private Sub B_Export_Word_Click(sender As Object, e As EventArgs) Handles B_Export_Word.Click
        Dim filenameword As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If System.IO.Directory.Exists(filenameword) = False Then
            System.IO.Directory.CreateDirectory(filenameword)
        End If
        filenameword = filenameword + "Inv" + Now.ToString("yyyyMMddHHmmss") + ".doc"
        ' Names the file the same way as the PDF export; with no Try here, an export error leaves
        ' the click handler.
        objXrpFilter.ExportToDisk(CrystalDecisions.[Shared].ExportFormatType.WordForWindows, filenameword)
        Dim x As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        Process.Start(x)
    End Sub
End Class
