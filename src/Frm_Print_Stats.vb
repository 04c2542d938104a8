' Loads every row of Z_Stats into a typed dataset, wraps that table in a DataView, binds it to the
' statistics report and shows it in the viewer when the form loads. When Receiver is "EMAIL", Load
' also exports the report to a new PDF file, reads addresses from email_library into the DG_TEMP
' grid, mails the file to each nonblank address and then closes the form. Receiver must be set
' before the form is shown, because it is only checked during Load.
Imports System.Data.SqlClient
Imports System.Configuration
Imports CrystalDecisions.Shared
Public Class Frm_Print_Stats
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private objDataView As DataView
    Private objXrpFilter As New CR_Stats
    ''' <summary>
    ''' The comparison is exact and case-sensitive, so any value other than "EMAIL", including
    ''' Nothing, only shows the report.
    ''' </summary>
    Public Receiver As String
    ''' <summary>
    ''' First holds the output folder, then the full PDF path, which is passed as the attachment for
    ''' every email.
    ''' </summary>
    Public file_name_dir As String
    Public Email As String
    Public frm As String
    Private Sub Frm_Print_Stats_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)




        con = New SqlConnection()
        ' Get(0) reads the first appSettings entry by position, so the connection string has to
        ' stay first in the config file.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim sda As SqlDataAdapter = New SqlDataAdapter
        Dim daVideos As New SqlDataAdapter

        sda.SelectCommand = New SqlCommand
        sda.SelectCommand.Connection = con

        sda.SelectCommand.CommandText = "select * from Z_Stats "

        Dim dsVideos As New DataSet1
        ' Fill opens and closes the still-closed connection by itself.
        sda.Fill(dsVideos, "Z_Stats")
        objDataView = New DataView(dsVideos.Tables("Z_Stats"))
        objXrpFilter.SetDataSource(objDataView)

        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
        If Receiver = "EMAIL" Then
            file_name_dir = "C:\Backoffice\Sales_Report\"
            If Not System.IO.Directory.Exists(file_name_dir) Then System.IO.Directory.CreateDirectory(file_name_dir)
            Dim Date_ex As String
            ' The stamp goes down to the second, so each export in a later second gets a new file
            ' name.
            Date_ex = Now.ToString("yyyyMMddHHmmss")
            file_name_dir = "C:\Backoffice\Sales_Report\Report_" & Date_ex & ".pdf"

            Try
                Dim diskDestinationOptions As New DiskFileDestinationOptions
                Dim pdfDestinationOptions As New PdfRtfWordFormatOptions
                diskDestinationOptions.DiskFileName = file_name_dir
                ' These options write the report to file_name_dir as a PDF using the default PDF
                ' options.
                With objXrpFilter.ExportOptions
                    .ExportDestinationType = (ExportDestinationType.DiskFile)
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = diskDestinationOptions
                    .FormatOptions = pdfDestinationOptions
                End With
                Me.objXrpFilter.Export()

            Catch exc As Exception
                ' An export error is shown and nothing is mailed.
                Cls_Other_Functions.LocalizedMsgBox(exc.ToString)
                Exit Sub
            End Try
            'Send Email 
            Dim subject As String = ConfigurationManager.AppSettings.Get("Sender_ID") & " - Statistics Report"

            'fresh Dg_temp
            '                   fresh Email-list 
            sql = "Select Email from email_library "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt_temp As DataTable = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_temp)
            con.Close()
            ' The loop below reads the addresses back from column 0 of this grid.
            DG_TEMP.DataSource = dt_temp
            ' RowCount includes the grid's trailing new row, so stopping at RowCount - 1 leaves it
            ' out. A send error for one address is shown and the remaining addresses are still sent.
            For i As Integer = 0 To DG_TEMP.RowCount - 2
                Try
                    ' A DBNull cell becomes an empty string through ToString, so it is skipped
                    ' along with blank addresses. Each email has an empty body.
                    If DG_TEMP.Item(0, i).Value.ToString.Trim <> "" Then C_Send_Email.Fn_Send_Email(subject, "", file_name_dir, DG_TEMP.Item(0, i).Value.ToString)
                Catch exc As Exception
                    Cls_Other_Functions.LocalizedMsgBox(exc.ToString)
                End Try
            Next
            ' Closing inside Load means that in email mode the viewer is closed as soon as the
            ' sending finishes.
            Me.Close()
        End If


    End Sub
End Class
