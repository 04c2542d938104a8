' Runs a SQL query into a table of DataSet1, binds that data to a Crystal Reports file and prints
' it straight to the named printer. The connection string is the first appSettings entry.
Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports CrystalDecisions.CrystalReports.Engine
Public Class Cls_Print_Control
    ''' <summary>
    ''' Returns "1" in every case, because any exception is swallowed by the empty outer Catch.
    ''' </summary>
    Public Shared Function Fn_Print_Direct_CR(sql As String, DS_Name As String, CR_Name As String, Printer_Name As String) As String ' Parsing Data to Crystal Report
        Try
            Dim SQLConnection1 As New SqlConnection
            SQLConnection1.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

            Dim FrontPageTableAdapter As New SqlDataAdapter
            FrontPageTableAdapter.SelectCommand = New SqlCommand
            FrontPageTableAdapter.SelectCommand.Connection = SQLConnection1
            FrontPageTableAdapter.SelectCommand.CommandText = sql 'Sending SQL Query To CR
            Dim FrontPagedataSet As New DataSet1 'Calling DataSet, Every DataTable Catch only one prebuild Dataset
            ' Fill opens and closes the connection itself, so it is never opened here.
            FrontPageTableAdapter.Fill(FrontPagedataSet, DS_Name)

            Dim FrontPageReportDocument As New ReportDocument
            Try
            ' CR_Name is appended to Frm_Main.Crystal_Report with no separator added.
            FrontPageReportDocument.Load(Frm_Main.Crystal_Report & CR_Name) 'Loading DS To CR

            FrontPageReportDocument.SetDataSource(FrontPagedataSet) 'Filling CR With DS
            FrontPageReportDocument.Refresh()

            Dim PrinterSettings As New System.Drawing.Printing.PrinterSettings
            Dim PageSettings As New System.Drawing.Printing.PageSettings

            PrinterSettings.PrinterName = Printer_Name 'Loading Printer Name
            FrontPageReportDocument.PrintToPrinter(PrinterSettings, PageSettings, False)

            Finally
            ' The report and connection are released even when loading or printing throws, before
            ' the outer Catch runs.
            FrontPageReportDocument.Close()
            FrontPageReportDocument.Dispose()
            SQLConnection1.Dispose()
            End Try
            GC.Collect()
        Catch ex As Exception
        End Try
        Return 1
    End Function
End Class
