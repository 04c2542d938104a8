Imports System.Data.SqlClient
Imports System.Configuration
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Shows every Z_Receivables row in the cash report layout named in ds_CrystalReports (Cash_Report).
''' B_Email exports it to PDF and mails it to the email_library addresses.
''' </summary>
Public Class Frm_Print_Cash_Report_Dynamic

    Dim objDataView As DataView
    Dim objXrpFilter As New ReportDocument
    Dim con As SqlConnection
    Public receiver As String
    Public file_name_dir As String
    Public frm As String
    Public Operation_Day As String
    Dim sql As String
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Print_Cash_Report_Dynamic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim da As New SqlDataAdapter
        da.SelectCommand = New SqlCommand
        da.SelectCommand.Connection = con
        da.SelectCommand.CommandText = "select * from Z_Receivables  "
        Dim ds As New DataSet1
        da.Fill(ds, "Z_Receivables")
        objDataView = New DataView(ds.Tables("Z_Receivables"))

        objXrpFilter.Load(Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Cash_Report"))
        objXrpFilter.SetDataSource(objDataView)

        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Exports the loaded report, so Load must have run first, then mails it and closes the form.
    ''' </summary>
    Public Sub B_Email()
        Dim Path As String = "C:\Backoffice\Cash_Report\"
        If Not Directory.Exists(Path) Then
            Directory.CreateDirectory(Path)
        End If
        Dim D As String
        If Operation_Day = "1" Then
            D = CDate(Frm_End_Day_Management.DTP_Operation_Day.Text).ToString("yyyyMMddHHmmss")
        Else
            D = Now.ToString("yyyyMMddHHmmss")
        End If
        file_name_dir = Path + "CASH_" + D + ".pdf"

        Try
            Dim CrExportOptions As ExportOptions
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions
            Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions
            CrDiskFileDestinationOptions.DiskFileName = file_name_dir
            CrExportOptions = objXrpFilter.ExportOptions
            With CrExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = CrDiskFileDestinationOptions
                .FormatOptions = CrFormatTypeOptions
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
            Exit Sub
        End Try

        Dim Subject_Email As String = ConfigurationManager.AppSettings.Get("Name") + " - Cash Report"
        sql = "Select Email from email_library "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        Dim Z As Integer = 0
        Try
            Do
                Dim To_Address As String = DG_TEMP.Item(0, Z).Value.ToString
                Try
                    If To_Address.Trim <> "" Then C_Send_Email.Fn_Send_Email(Subject_Email, "", file_name_dir, To_Address)
                Catch exc As Exception
                    Cls_Other_Functions.LocalizedMsgBox(exc.ToString)
                End Try
                Z = Z + 1
            Loop Until Z = DG_TEMP.RowCount - 1
        Catch ex As Exception
        End Try

        Close()
    End Sub
End Class
