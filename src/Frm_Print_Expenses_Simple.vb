' Loads every row of Z_Expenses into a typed dataset and binds it through a DataView to a Crystal
' report, which the viewer shows when the form opens. The email button exports that same report
' object to a timestamped PDF in a fixed folder. It then reads recipient addresses from
' email_library into a grid, mails the file to each non-blank address, and closes the form. Both
' handlers use the one report field, so Load must run before the button can export anything.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Public Class Frm_Print_Expenses_Simple
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Public Receiver As String
    Public file_name_dir As String
    Public Email As String
    Public frm As String
    Dim objDataView As DataView
    ''' <summary>
    ''' Created with the form and shared by both handlers: Load sets its data source and the email
    ''' handler exports it, so the PDF holds the rows shown in the viewer.
    ''' </summary>
    Dim objXrpFilter As New CR_Expenses
    Public Operation_Day As String
    Private Sub Frm_Print_Expenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Takes the first appSettings entry by position, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        'open Z_Expenses
        Dim oDb = New Data.SqlClient.SqlDataAdapter

        Dim oDb1 = New Data.SqlClient.SqlDataAdapter

        oDb.SelectCommand = New Data.SqlClient.SqlCommand
        oDb.SelectCommand.Connection = con
        oDb.SelectCommand.CommandText = "select * from Z_Expenses "
        Dim ds As DataSet1 = New DataSet1()
        oDb.Fill(ds, "Z_Expenses")
        objDataView = New DataView(ds.Tables("Z_Expenses"))


        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub

    Public Sub B_Email_Click(sender As Object, e As EventArgs) Handles B_Email.Click

        Dim MyPath, MyDate As String
        MyPath = "C:\Backoffice\Expenses_Report\"
        If Directory.Exists(MyPath) = False Then
            System.IO.Directory.CreateDirectory(MyPath)
        End If
        ' When "1", the file name takes the date shown on the end-of-day form; otherwise it uses
        ' the current time, each as fourteen digits.
        If Operation_Day = "1" Then
            MyDate = CType(Frm_End_Day_Management.DTP_Operation_Day.Text, Date).ToString("yyyyMMddHHmmss")
        Else
            MyDate = Now.ToString("yyyyMMddHHmmss")
        End If

        MyPath += "Exp_" + MyDate + ".pdf"

        '........Save to Selected Path


        Try

            Dim MyDiskFileDestinationOptions As New DiskFileDestinationOptions
            Dim MyPdfRtfWordFormatOptions As New PdfRtfWordFormatOptions
            Dim MyExportOptions As ExportOptions
            MyDiskFileDestinationOptions.DiskFileName = MyPath
            MyExportOptions = objXrpFilter.ExportOptions
            With MyExportOptions
                .ExportDestinationType = ExportDestinationType.DiskFile
                .ExportFormatType = ExportFormatType.PortableDocFormat
                .DestinationOptions = MyDiskFileDestinationOptions
                .FormatOptions = MyPdfRtfWordFormatOptions
            End With
            ' If export throws, the error is shown and the handler returns, so no email is sent
            ' and the form stays open.
            objXrpFilter.Export()
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
            Exit Sub
        End Try


        '/////////Email
        Dim subject As String = ConfigurationManager.AppSettings.Get("Name") + " - Expenses Report"
        sql = "Select Email from email_library "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable

        Try
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' The addresses are read back from this grid by column 0, not from the table.
        DG_TEMP.DataSource = dt
        Dim i As Integer = 0
        Try

            ' The check comes after the increment, so the loop stops when i reaches RowCount - 1
            ' and the last grid row is never read; with RowCount 4, rows 0 to 2 are sent.
            Do
                Dim To_Address As String = DG_TEMP.Item(0, i).Value.ToString
                Try
                    ' A failed send only shows its error, and the loop moves on to the next
                    ' address.
                    If To_Address.Trim <> "" Then C_Send_Email.Fn_Send_Email(subject, "", MyPath, To_Address)
                Catch ex As Exception
                    Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
                End Try
                i = i + 1
                If i = DG_TEMP.RowCount - 1 Then
                    Exit Do
                End If
            Loop
        Catch
        End Try
        ' The form closes even when sending failed.
        Me.Close()
    End Sub

End Class
