' Loads every row of Z_Receivables into a DataView when the form loads and binds it to one of
' three Crystal report instances, picked by the main and secondary currency labels on Frm_Main:
' LBP then USD, USD then LBP, or a generic report. B_Email makes the same choice to export that
' bound report to a timestamped PDF under C:\Backoffice\Cash_Report\. It then mails the PDF path
' to each address read from email_library through a grid, and closes the form. B_Email depends on
' Load having run first, because only Load creates the connection it opens and gives the reports
' their data.
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports System.Configuration
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Frm_Print_Receivables_Date_Range

    ''' <summary>
    ''' Shared view over the filled table; whichever report Load selects reads its rows from here,
    ''' and B_Email later exports that same report.
    ''' </summary>
    Dim objDataView As DataView
    ''' <summary>
    ''' All three report instances are created with the form, but only the one matching the currency
    ''' pair ever receives data.
    ''' </summary>
    Dim objXrpFilter As New CR_Receivables_Date_Range
    Dim objXrpFilter_USD_LBP As New CR_Receivables_Date_Range_USD_LBP
    Dim objXrpFilter_LBP_USD As New CR_Receivables_Date_Range_LBP_USD
    Dim con As SqlConnection
    Public receiver As String
    Public file_name_dir As String
    Public Email As String
    Public frm As String
    ''' <summary>
    ''' B_Email compares this with "1": that value takes the file timestamp from the operation-day
    ''' picker on Frm_End_Day_Management; any other value, including Nothing, uses the current time.
    ''' </summary>
    Public Operation_Day As String
    Dim sql As String
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Print_Receivables_Date_Range_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so reordering the
        ' config entries changes which value is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Dim adp As New SqlDataAdapter
        Dim adp2 As New SqlDataAdapter
        adp.SelectCommand = New SqlCommand
        adp.SelectCommand.Connection = con
        ' No WHERE clause, so the whole table is read; Fill opens and closes the connection by
        ' itself.
        adp.SelectCommand.CommandText = "select * from Z_Receivables  "
        Dim ds As New DataSet1
        adp.Fill(ds, "Z_Receivables")
        objDataView = New DataView(ds.Tables("Z_Receivables"))

        ' Exact, case-sensitive label comparison; any other pair, including blank labels, falls
        ' through to the generic report.
        If Frm_Main.Main_Currency_Label = "LBP" And Frm_Main.Secondary_Currency_Label = "USD" Then
            objXrpFilter_LBP_USD.SetDataSource(objDataView)
            CrystalReportViewer1.ReportSource = objXrpFilter_LBP_USD
        ElseIf Frm_Main.Main_Currency_Label = "USD" And Frm_Main.Secondary_Currency_Label = "LBP" Then
            objXrpFilter_USD_LBP.SetDataSource(objDataView)
            CrystalReportViewer1.ReportSource = objXrpFilter_USD_LBP
        Else
            objXrpFilter.SetDataSource(objDataView)
            CrystalReportViewer1.ReportSource = objXrpFilter
        End If

        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub
    Public Sub B_Email()
        ' This local hides the public field of the same name, which stays unchanged; the local
        ' first holds the folder and later the full file path.
        Dim file_name_dir = "C:\Backoffice\Cash_Report\"
        If Not Directory.Exists(file_name_dir) Then
            Directory.CreateDirectory(file_name_dir)
        End If
        Dim D As String
        If Operation_Day = "1" Then
            ' CDate parses the picker text with the current culture; if the text carries no time,
            ' the name ends in 000000.
            D = CDate(Frm_End_Day_Management.DTP_Operation_Day.Text).ToString("yyyyMMddHHmmss")
        Else
            D = Now.ToString("yyyyMMddHHmmss")
        End If

        ' Gives C:\Backoffice\Cash_Report\CASH_ followed by 14 digits and .pdf; the stamp has
        ' one-second resolution, so two exports in the same second use the same path.
        file_name_dir = "C:\Backoffice\Cash_Report\" + "CASH_" + D + ".pdf"

        If Frm_Main.Main_Currency_Label = "LBP" And Frm_Main.Secondary_Currency_Label = "USD" Then
            ' An export error is shown and nothing is mailed.
            Try
                Dim CrExportOptions As ExportOptions
                Dim CrDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim CrFormatTypeOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
                CrDiskFileDestinationOptions.DiskFileName = file_name_dir
                ' Export settings are written onto the report's own ExportOptions object; each
                ' branch must use the same instance that Load bound, or the exported PDF has no
                ' data.
                CrExportOptions = objXrpFilter_LBP_USD.ExportOptions
                With CrExportOptions
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = CrDiskFileDestinationOptions
                    .FormatOptions = CrFormatTypeOptions
                End With
                objXrpFilter_LBP_USD.Export()
            Catch ex As Exception
                Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
                Exit Sub
            End Try

        ElseIf Frm_Main.Main_Currency_Label = "USD" And Frm_Main.Secondary_Currency_Label = "LBP" Then
            Try
                Dim CrExportOptions As ExportOptions
                Dim CrDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim CrFormatTypeOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
                CrDiskFileDestinationOptions.DiskFileName = file_name_dir
                CrExportOptions = objXrpFilter_USD_LBP.ExportOptions
                With CrExportOptions
                    .ExportDestinationType = ExportDestinationType.DiskFile
                    .ExportFormatType = ExportFormatType.PortableDocFormat
                    .DestinationOptions = CrDiskFileDestinationOptions
                    .FormatOptions = CrFormatTypeOptions
                End With
                objXrpFilter_USD_LBP.Export()
            Catch ex As Exception
                Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
                Exit Sub
            End Try

        Else
            Try
                Dim CrExportOptions As ExportOptions
                Dim CrDiskFileDestinationOptions As New CrystalDecisions.Shared.DiskFileDestinationOptions
                Dim CrFormatTypeOptions As New CrystalDecisions.Shared.PdfRtfWordFormatOptions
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

        End If

        ' The subject is the appSettings value under "Name" followed by " - Cash Report".
        Dim Subject_Email As String = ConfigurationManager.AppSettings.Get("Name") + " - Cash Report"
        sql = "Select Email from email_library "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        ' Routing the addresses through DG_TEMP lets the loop read them by row index; column 0 is
        ' Email because the query selects only that column.
        DG_TEMP.DataSource = dt
        Dim Z As Integer = 0
        ' The body runs before the test, so row 0 is always tried. It stops when Z reaches
        ' RowCount - 1. Empty address cells are skipped, and a failure on one address is shown
        ' before the remaining addresses are tried.
        Do
            Try
                Dim Address_Value As Object = DG_TEMP.Item(0, Z).Value
                If Address_Value IsNot Nothing AndAlso Not IsDBNull(Address_Value) AndAlso Address_Value.ToString.Trim <> "" Then
                    ' Each address gets its own send call, with an empty body and the exported PDF
                    ' path.
                    C_Send_Email.Fn_Send_Email(Subject_Email, "", file_name_dir, Address_Value.ToString)
                End If
            Catch ex As Exception
                Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
            End Try
            Z = Z + 1
        Loop Until Z >= DG_TEMP.RowCount - 1

        ' The form closes whatever the sending outcome, once Show returns: Mono's Show throws for a form
        ' that closes inside its own Load.
        BeginInvoke(New MethodInvoker(AddressOf Close))
    End Sub
End Class
