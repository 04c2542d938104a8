Imports System.IO
Imports System.Configuration
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Shows the detailed sales report (Z_Sales_Report with Z_Sales_Report_Details) in the layout
''' named in ds_CrystalReports (Sales_Report). With receiver "Email" it exports, mails and closes.
''' </summary>
Public Class Frm_Print_Sales_Details_Dynamic
    Dim objDataView As DataView
    Dim objXrpFilter As New ReportDocument
    Dim con As SqlConnection
    Public receiver As String
    Public file_name_dir As String
    Public frm As String
    Dim sql As String
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub

    Sub Export_To_PDF()
        Dim path As String = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        path += "Sales" & Now.ToString("yyyyMMddHHmmss") & ".pdf"
        Export_Report(path)
    End Sub

    Private Function Export_Report(path As String) As Boolean
        Try
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions()
            CrDiskFileDestinationOptions.DiskFileName = path
            Dim CrExportOptions = objXrpFilter.ExportOptions
            With CrExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = CrDiskFileDestinationOptions
                .FormatOptions = CrFormatTypeOptions
            End With
            objXrpFilter.Export()
            Return True
        Catch ex As Exception
            LocalizedMsgBox(ex.ToString)
        End Try
    End Function

    Private Sub Frm_Print_Sales_Details_Dynamic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim Da As New SqlDataAdapter
        Da.SelectCommand = New SqlCommand
        Da.SelectCommand.Connection = con
        Da.SelectCommand.CommandText = "select * from 
                    Z_Sales_Report,Z_Sales_Report_Details
                    Order by Z_Sales_Report_Details.Date Asc"
        Dim Ds As New DataSet1
        Da.Fill(Ds, "Sales_DT2")
        objDataView = New DataView(Ds.Tables("Sales_DT2"))

        objXrpFilter.Load(Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Sales_Report"))
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

        If receiver = "Email" Then
            Send_Email()
        End If
    End Sub

    Sub Send_Email()
        Dim path As String = "C:\Backoffice\Sales_Report\"
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If
        Dim Date_str As String
        Try
            Date_str = CDate(Frm_Main.T_Operation_Day.Text).ToString("yyyyMMddHHmmss")
        Catch
            Date_str = CDate(Frm_End_Day_Management.DTP_Operation_Day.Text).ToString("yyyyMMddHHmmss")
        End Try
        path = "C:\Backoffice\Sales_Report\Detailed_Sales_" & Date_str & ".pdf"
        file_name_dir = path
        If Not Export_Report(path) Then Exit Sub

        Dim sub_str As String = ConfigurationManager.AppSettings.Get("Name") & " - Detailed Sales Report"
        sql = "Select Email from email_library "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Email_tmp As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Email_tmp)
        con.Close()
        DG_TEMP.DataSource = Email_tmp
        Dim i As Integer = 0
        Try
            Do
                Dim To_Address As String = DG_TEMP.Item(0, i).Value.ToString
                Try
                    If To_Address.Trim <> "" Then C_Send_Email.Fn_Send_Email(sub_str, "", path, To_Address)
                Catch ex As Exception
                    LocalizedMsgBox(ex.ToString)
                End Try
                i += 1
            Loop Until i = DG_TEMP.RowCount - 1
        Catch
        End Try
        Me.Close()
    End Sub
End Class
