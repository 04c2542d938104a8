' Displays a Crystal Reports sales-group report filled from SQL Server and exports it to PDF,
' either when the button is clicked or automatically during Load when the caller has set Receiver
' to "Email". Load fills the typed dataset, wraps the table in a DataView and binds the shared
' report object to the viewer. Both export paths reuse that one report object and rewrite all of
' its export options before calling Export. The email path then reads recipient addresses into a
' hidden grid, sends the PDF to each address and closes the form.
Imports System.Configuration
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Data.SqlClient
Imports System.IO


Public Class Frm_Print_Sales_Groups
    Dim objDataView As DataView
    Dim objXrpFilter As New CR_Sales_Group_DS
    Dim con As SqlConnection
    ''' <summary>
    ''' Must be set before the form is shown, because Load reads it once to decide whether to mail
    ''' the report.
    ''' </summary>
    Public Receiver As String
    Public file_name_dir As String
    Public Email As String
    Public frm As String

    Dim sql As String
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub B_Export_PDF_Click(sender As Object, e As EventArgs) Handles B_Export_PDF.Click
        Export_To_PDF()
        ' The folder opens even when the export failed, because Export_To_PDF catches its own
        ' errors.
        Process.Start(ConfigurationManager.AppSettings.Get("Invoice_Directory"))

    End Sub
    Sub Export_To_PDF()
        'Save the reportdocument to pdf,
        Dim objFolderDest As String
        Dim objFileDest As String
        objFolderDest = ConfigurationManager.AppSettings.Get("Invoice_Directory")
        If Directory.Exists(objFolderDest) = False Then
            Directory.CreateDirectory(objFolderDest)
        End If
        ' The setting is joined directly to the file name, so it must end with a path separator.
        ' The 14-digit timestamp goes down to seconds, so two exports in the same second share one
        ' path.
        objFileDest = objFolderDest & "Sales_Group_" & Now.ToString("yyyyMMddHHmmss") & ".pdf"

        Try
            Dim objDiskOpt As New DiskFileDestinationOptions
            Dim objFormatOpt As New PdfRtfWordFormatOptions
            objDiskOpt.DiskFileName = objFileDest
            With objXrpFilter.ExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = objDiskOpt
                .FormatOptions = objFormatOpt
            End With
            objXrpFilter.Export()
        Catch ex As System.Exception
            LocalizedMsgBox(ex.ToString)
        End Try


    End Sub
    Private Sub Frm_Print_Sales_Groups_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim objDataAdapter As New SqlDataAdapter
        Dim objDataAdapter_Z As New SqlDataAdapter

        objDataAdapter.SelectCommand = New SqlCommand
        objDataAdapter.SelectCommand.Connection = con
        ' No join condition is given, so every row of one table is paired with every row of the
        ' other. For example, 3 rows and 4 rows give 12 rows.
        objDataAdapter.SelectCommand.CommandText = "select * from Z_Sales_Report,Z_Sales_Report_Details  "
        Dim DS1 As New DataSet1
        objDataAdapter.Fill(DS1, "Sales_DT")


        ' The report's data source must be set before the viewer gets it, and before Send_Email
        ' exports it.
        objDataView = New DataView(DS1.Tables("Sales_DT"))
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()

        If Receiver = "Email" Then
            Send_Email()
        End If


    End Sub
    Sub Send_Email()
        ' This local shadows the public field of the same name, so the field stays untouched.
        Dim file_name_dir As String
        Dim file_dir As String

        Dim Email_Date As String

        file_name_dir = "C:\Backoffice\Sales_Report\"
        If Directory.Exists(file_name_dir) = False Then
            Directory.CreateDirectory(file_name_dir)
        End If
        Dim Email_Filter_DAte As String

        Email_Date = Frm_Main.T_Operation_Day.Text
        ' The name is built from the main form's operation day. If that text carries no time, the
        ' time digits are all zeros, and repeated sends for the same day write to the same file.
        Email_Filter_DAte = CDate(Email_Date).ToString("yyyyMMddHHmmss")

        file_dir = "C:\Backoffice\Sales_Report\Grp_Sales_" & Email_Filter_DAte & ".pdf"

        Dim Email_Title As String

        Dim DT As DataTable

        Dim j As Integer

        Try
            Dim objDiskOpt As New DiskFileDestinationOptions
            Dim objFormatOpt As New PdfRtfWordFormatOptions
            objDiskOpt.DiskFileName = file_dir
            With objXrpFilter.ExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = objDiskOpt
                .FormatOptions = objFormatOpt
            End With
            objXrpFilter.Export()
        Catch ex As Exception
            MsgBox(ex.ToString)
            ' After a failed export, no mail is sent and the form closes once Load returns.
            BeginInvoke(New MethodInvoker(AddressOf Close))
            Exit Sub
        End Try

        Email_Title = ConfigurationManager.AppSettings.Get("Name") & " - Groups Sales Report"




        sql = "Select Email from email_library "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        DT = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        ' The loop below reads the addresses from the grid, not from DT.
        DG_Temp.DataSource = DT
        j = 0
        ' Stops one short of RowCount, so the grid's last row is never used. Addresses that are
        ' empty or only whitespace are skipped, and each recipient gets the same file.
        Do While j < DG_Temp.RowCount - 1
            ' Addresses come from the first column of the hidden grid. A failure on one
            ' address is reported and the remaining sends go on, then the form closes.
            Try
                If DG_Temp(0, j).Value.ToString.Trim <> "" Then C_Send_Email.Fn_Send_Email(Email_Title, "", file_dir, DG_Temp(0, j).Value.ToString)
            Catch ex As Exception
                MsgBox(ex.ToString)
            End Try
            j = j + 1
        Loop

        ' Closed once Show returns: Mono's Show throws for a form that closes inside its own Load.
        BeginInvoke(New MethodInvoker(AddressOf Close))

    End Sub

End Class
