' Reads the sales report rows from the database into one DataView and binds it to three report
' layouts. The viewer shows the layout named by the "Sales Report Print Template" setting. The
' export button writes whatever the viewer shows to a timestamped PDF in the configured invoice
' directory, then opens that directory. When the opener sets Receiver to "Email" before the form
' loads, Load also exports the same layout to a PDF named after the operation day, mails it to
' each address in the email library table and closes the form. Load must run before Send_Email,
' because Load creates the connection and binds the reports.
Imports System.IO
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Print_Sales_Details
    ''' <summary>
    ''' Built once in Load and given to all three layouts, so whichever one is shown or exported
    ''' holds the same rows.
    ''' </summary>
    Dim objDataView As DataView
    ''' <summary>
    ''' The default layout, used when the template setting is neither "Template1" nor
    ''' "Template_Time".
    ''' </summary>
    Dim objXrpFilter As New CR_Sales_Details_DS
    Dim objXrpFilter1 As New CR_Sales_Details_Template1
    Dim objXrpFilter_Time As New CR_Sales_Details_Time
    ''' <summary>
    ''' Created in Load and reused by Send_Email for the address query.
    ''' </summary>
    Dim con As SqlConnection
    ''' <summary>
    ''' The opener sets this before the form loads; only the exact value "Email" changes what Load
    ''' does.
    ''' </summary>
    Public Receiver As String
    Public file_name_dir As String
    Public Email As String
    Public frm As String
    Dim sql As String
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter


    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        ' The directory opens even when the export failed, because Export_To_PDF shows its own
        ' errors instead of throwing.
        Export_To_PDF()
        Process.Start(System.Configuration.ConfigurationManager.AppSettings.Get("Invoice_Directory"))
    End Sub
    Sub Export_To_PDF()
        Dim path As String = System.Configuration.ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Not Directory.Exists(path) Then
            Directory.CreateDirectory(path)
        End If

        ' The name is appended straight to the setting, so the setting needs a trailing separator
        ' for the file to land inside the directory. The stamp has one-second resolution, so two
        ' exports in the same second produce the same name: "Sales", fourteen digits, then ".pdf".
        path += "Sales" & Now.ToString("yyyyMMddHHmmss") & ".pdf"

        Try
            Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
            Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions()
            CrDiskFileDestinationOptions.DiskFileName = path
            ' This exports the layout object that the viewer shows.
            Dim objShownReport As CrystalDecisions.CrystalReports.Engine.ReportDocument = DirectCast(CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
            Dim CrExportOptions = objShownReport.ExportOptions

            With CrExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = CrDiskFileDestinationOptions
                .FormatOptions = CrFormatTypeOptions
            End With
            ' Errors raised in this block, including a failed cast of the viewer's source, are
            ' caught and shown; none is rethrown to the click handler.
            objShownReport.Export()
        Catch ex As Exception
            LocalizedMsgBox(ex.ToString)
        End Try
    End Sub
    Private Sub Frm_Print_Sales_Details_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so the order of entries in the config
        ' file matters here.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim Da As New SqlDataAdapter
        Dim Da_Temp As New SqlDataAdapter
        Da.SelectCommand = New SqlCommand
        Da.SelectCommand.Connection = con
        ' Rows are sorted by the details table's Date ascending, and the reports receive them in
        ' that order.
        Da.SelectCommand.CommandText = "select * from 
                    Z_Sales_Report,Z_Sales_Report_Details
                    Order by Z_Sales_Report_Details.Date Asc"

        Dim Ds As New DataSet1
        ' Fill opens and closes the connection itself, so con is closed again when Send_Email
        ' later opens it.
        Da.Fill(Ds, "Sales_DT2")
        objDataView = New DataView(Ds.Tables("Sales_DT2"))

        objXrpFilter.SetDataSource(objDataView)
        objXrpFilter1.SetDataSource(objDataView)
        objXrpFilter_Time.SetDataSource(objDataView)

        ' The comparison is exact and case-sensitive, so a missing or misspelled setting falls
        ' through to the default layout.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Report Print Template") = "Template1" Then
            CrystalReportViewer1.ReportSource = objXrpFilter1
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Sales Report Print Template") = "Template_Time" Then
            CrystalReportViewer1.ReportSource = objXrpFilter_Time
        Else
            CrystalReportViewer1.ReportSource = objXrpFilter
        End If
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

        ' The email path runs during Load, before the user can interact with the form, and ends by
        ' scheduling the form's close.
        If Receiver = "Email" Then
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
            ' A date with no time part gives zeros in the time digits, so the file name ends in
            ' six zeros before ".pdf". If Frm_Main's text cannot be converted, the end-of-day
            ' form's date picker is used instead; a failure there is not caught and leaves Load
            ' with an exception.
            Date_str = CDate(Frm_Main.T_Operation_Day.Text).ToString("yyyyMMddHHmmss")
        Catch
            Date_str = CDate(Frm_End_Day_Management.DTP_Operation_Day.Text).ToString("yyyyMMddHHmmss")
        End Try
        ' The name depends only on the operation day, so sending again for the same day targets
        ' the same file.
        path = "C:\Backoffice\Sales_Report\Detailed_Sales_" & Date_str & ".pdf"

        ' These branches must match the ones in Load so the emailed layout is the one shown. If
        ' the export fails, the error is shown and nothing is sent.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Report Print Template") = "Template1" Then
            Try
                Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
                Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions()
                CrDiskFileDestinationOptions.DiskFileName = path
                Dim CrExportOptions = objXrpFilter1.ExportOptions

                With CrExportOptions
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = CrDiskFileDestinationOptions
                    .FormatOptions = CrFormatTypeOptions
                End With
                objXrpFilter1.Export()
            Catch ex As Exception
                LocalizedMsgBox(ex.ToString)
                Exit Sub
            End Try
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Sales Report Print Template") = "Template_Time" Then
            Try
                Dim CrDiskFileDestinationOptions As New DiskFileDestinationOptions()
                Dim CrFormatTypeOptions As New PdfRtfWordFormatOptions()
                CrDiskFileDestinationOptions.DiskFileName = path
                Dim CrExportOptions = objXrpFilter_Time.ExportOptions

                With CrExportOptions
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = CrDiskFileDestinationOptions
                    .FormatOptions = CrFormatTypeOptions
                End With
                objXrpFilter_Time.Export()
            Catch ex As Exception
                LocalizedMsgBox(ex.ToString)
                Exit Sub
            End Try
        Else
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
            Catch ex As Exception
                LocalizedMsgBox(ex.ToString)
                Exit Sub
            End Try
        End If
        ' The subject is the configured Name followed by a fixed suffix; the body argument passed
        ' below is empty.
        Dim sub_str As String = ConfigurationManager.AppSettings.Get("Name") & " - Detailed Sales Report"
        sql = "Select Email from email_library "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Email_tmp As New DataTable

        con.Open()
        ' Runs the select once on its own; Fill then runs it again to load the rows.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Email_tmp)
        con.Close()
        ' Addresses are read from the grid bound here rather than from the DataTable, so the
        ' loop's bounds come from the grid's RowCount.
        DG_Temp.DataSource = Email_tmp
        Dim i As Integer = 0
        ' Any error while reading a grid cell ends the loop and is swallowed without a message.
        Try
            Do
                ' Column 0 is Email, the only column the query selects.
                Dim To_Address As String = DG_Temp.Item(0, i).Value.ToString
                Try
                    ' Blank or whitespace-only addresses are skipped without attempting a send.
                    If To_Address.Trim <> "" Then Fn_Send_Email(sub_str, "", path, To_Address)
                Catch ex As Exception
                    LocalizedMsgBox(ex.ToString)
                End Try
                ' A failed send is reported and the loop goes on to the next address.
                i += 1
            Loop Until i = DG_Temp.RowCount - 1
        Catch

        End Try
        ' Closed once Show returns: Mono's Show throws for a form that closes inside its own Load.
        BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub
End Class
