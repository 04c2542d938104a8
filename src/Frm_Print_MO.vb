' Loads Z_MO cross-joined with Display into a typed DataSet and wraps the Z_MO table in a
' DataView. That view feeds both a report file printed straight to the cashier printer and the
' embedded CR_MO report, which is shown in the viewer only if printing throws.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports System.Configuration
Imports System.Data
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient

Public Class Frm_Print_MO
    Dim objDataView As DataView
    ''' <summary>
    ''' Embedded report, kept as the on-screen fallback.
    ''' </summary>
    Dim objXrpFilter As New CR_MO
    Dim con As SqlConnection
    Public receiver As String
    Private Sub Frm_Print_MO_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        CrystalReportViewer1.Refresh()
        Me.CrystalReportViewer1.RefreshReport()
        con = New SqlConnection()

        ' Uses the first appSettings entry, so its position in the config matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim adp As New SqlDataAdapter(), adp2 As New SqlDataAdapter()

        adp.SelectCommand = New SqlCommand()
        adp.SelectCommand.Connection = con

        ' With no join condition, every Z_MO row pairs with every Display row, so 3 and 2 rows
        ' give 6.
        adp.SelectCommand.CommandText = "select * from Z_MO,Display "

        Dim ds As New DataSet1
        adp.Fill(ds, "Z_MO")

        objDataView = New DataView(ds.Tables("Z_MO"))
        objXrpFilter.SetDataSource(objDataView)
        Dim rd As ReportDocument = Nothing
        Try

            rd = New ReportDocument
            ' Folder and file name are simply concatenated, so the folder setting needs a trailing
            ' separator.
            rd.Load(Frm_Main.Crystal_Report & "CR_MO.rpt")
            rd.SetDataSource(objDataView)
            rd.Refresh()
            Dim pd As New System.Drawing.Printing.PrinterSettings
            Dim pg As New System.Drawing.Printing.PageSettings
            pd.PrinterName = Frm_Main.Printer_Cashier
            rd.PrintToPrinter(pd, pg, False)
            rd.Close()
            rd.Dispose()
            rd = Nothing
            GC.Collect()
            CrystalReportViewer1.ReportSource = Nothing
            CrystalReportViewer1.Refresh()
            ' Reached only when printing succeeded.
            Me.Close()
        Catch
            If rd IsNot Nothing Then
                rd.Close()
                rd.Dispose()
            End If
            CrystalReportViewer1.ReportSource = objXrpFilter
            CrystalReportViewer1.Refresh()
            Me.CrystalReportViewer1.RefreshReport()
        End Try

    End Sub
End Class
