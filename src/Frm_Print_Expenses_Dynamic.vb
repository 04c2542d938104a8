Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

''' <summary>
''' Shows Z_Expenses in the expense report layout named in ds_CrystalReports (Expense_Report).
''' B_Email exports it to PDF and mails it to the email_library addresses.
''' </summary>
Public Class Frm_Print_Expenses_Dynamic
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Public Receiver As String
    Public file_name_dir As String
    Public frm As String
    Dim objDataView As DataView
    Dim objXrpFilter As New ReportDocument
    Public Operation_Day As String

    Private Sub Frm_Print_Expenses_Dynamic_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Dim oDb As New SqlDataAdapter
        oDb.SelectCommand = New SqlCommand
        oDb.SelectCommand.Connection = con
        oDb.SelectCommand.CommandText = "select * from Z_Expenses "
        Dim ds As DataSet1 = New DataSet1()
        oDb.Fill(ds, "Z_Expenses")
        objDataView = New DataView(ds.Tables("Z_Expenses"))

        objXrpFilter.Load(Frm_Main.ds_CrystalReports.Rows(0).Item("Location") + Frm_Main.ds_CrystalReports.Rows(0).Item("Expense_Report"))
        objXrpFilter.SetDataSource(objDataView)
        CrystalReportViewer1.ReportSource = objXrpFilter
        CrystalReportViewer1.Refresh()
        CrystalReportViewer1.RefreshReport()
    End Sub

    Public Sub B_Email_Click(sender As Object, e As EventArgs) Handles B_Email.Click
        Dim MyPath, MyDate As String
        MyPath = "C:\Backoffice\Expenses_Report\"
        If Directory.Exists(MyPath) = False Then
            Directory.CreateDirectory(MyPath)
        End If
        If Operation_Day = "1" Then
            MyDate = CType(Frm_End_Day_Management.DTP_Operation_Day.Text, Date).ToString("yyyyMMddHHmmss")
        Else
            MyDate = Now.ToString("yyyyMMddHHmmss")
        End If
        MyPath += "Exp_" + MyDate + ".pdf"
        file_name_dir = MyPath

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
            objXrpFilter.Export()
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.ToString)
            Exit Sub
        End Try

        Dim subject As String = ConfigurationManager.AppSettings.Get("Name") + " - Expenses Report"
        sql = "Select Email from email_library "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        Dim i As Integer = 0
        Try
            Do
                Dim To_Address As String = DG_TEMP.Item(0, i).Value.ToString
                Try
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
        Me.Close()
    End Sub

End Class
