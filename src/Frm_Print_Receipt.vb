' Loads receipt data from SQL Server into a typed data set when the form opens and binds it to a
' Crystal Reports receipt report shown in the viewer. The same report object can then be exported
' to a timestamped PDF or Word file in the configured invoice folder, which is then opened. The
' report gets its data only in Load, so exports carry the rows loaded at that moment.
Imports System.Configuration.ConfigurationManager
Imports System.Data.SqlClient
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Frm_Print_Receipt

    Dim objDataView As DataView
    ''' <summary>
    ''' One report instance serves the viewer and both exports, and it has no data source until Load
    ''' calls SetDataSource.
    ''' </summary>
    Dim objXrpFilter As New CR_Receipt_DS
    Dim con As SqlConnection
    Public receiver As String

    Private Sub Frm_Print_Receipt_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        Call LayoutConfigFromMain(Me)

        con = New SqlConnection()
        ' The connection string is the first appSettings entry by index, so the order of entries
        ' in the config file matters.
        con.ConnectionString = AppSettings.[Get](0)

        Dim reader3 As New SqlDataAdapter()
        Dim SQL As New SqlDataAdapter()
        reader3.SelectCommand = New SqlCommand()
        reader3.SelectCommand.Connection = con
        reader3.SelectCommand.CommandText = "select * from Z_Receipt,Z_receipt_Details,Display "

        Dim dataSet1 As New DataSet1
        ' Fill opens and closes the connection itself, and the rows go into a table named
        ' Invoice_DT, the name the DataView looks up below.
        reader3.Fill(dataSet1, "Invoice_DT")

        objDataView = New DataView(dataSet1.Tables!Invoice_DT)
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

    End Sub
    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        Process.Start(AppSettings.[Get]("Invoice_Directory"))
    End Sub
    Public Sub Export_To_PDF()
        Dim folder = System.Configuration.ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not System.IO.Directory.Exists(folder) Then
            System.IO.Directory.CreateDirectory(folder)
        End If
        ' No separator is inserted, so Invoice_Directory must end with one, and two exports in the
        ' same second get the same file name.
        folder &= "RV" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        Try

            Dim objDiskFOpt As New DiskFileDestinationOptions()
            Dim rtfFormatOpt As New PdfRtfWordFormatOptions()

            objDiskFOpt.DiskFileName = folder

            With objXrpFilter.ExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = objDiskFOpt
                .FormatOptions = rtfFormatOpt
            End With

            objXrpFilter.Export()
        Catch ex As Exception
            ' The error is shown and swallowed, so the click handler still opens the folder after
            ' a failed export.
            LocalizedMsgBox(ex.ToString)
        End Try
    End Sub

    Private Sub B_Export_Word_Click(sender As Object, e As EventArgs) Handles B_Export_Word.Click
        Dim folder As String
        folder = System.Configuration.ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not System.IO.Directory.Exists(folder) Then
            System.IO.Directory.CreateDirectory(folder)
        End If
        folder &= "RV" & Now.ToString("yyyyMMddHHmmss") & ".doc"
        ' This path has no error handling, so a failed export leaves the click handler before the
        ' folder is opened.
        objXrpFilter.ExportToDisk(ExportFormatType.WordForWindows, folder)
        Process.Start(AppSettings.[Get]("Invoice_Directory"))
    End Sub

End Class
