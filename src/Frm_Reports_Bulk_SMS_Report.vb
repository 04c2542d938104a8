Imports System.Configuration
Imports System.Data.SqlClient

''' <summary>
''' The SMS REPORT screen: the SMS logged in Bulk_SMS_Details between two days, and their print-out
''' (Z_Bulk_SMS through Frm_Print_Bulk_SMS, as the send screens print a batch).
''' </summary>
Public Class Frm_Reports_Bulk_SMS_Report
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Bulk_SMS_Report_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = "select ID, Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status from Bulk_SMS_Details where Trasaction_Date between @From and @To order by ID asc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.AddDays(1).AddSeconds(-1))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
        DG_Details.Columns(0).Visible = False
        T_Total_SMS.Text = dt.Rows.Count
    End Sub

    Private Sub B_Print_Click(sender As Object, e As EventArgs) Handles B_Print.Click
        B_Search_Click(sender, e)
        Dim dt As DataTable = DG_Details.DataSource
        If dt.Rows.Count = 0 Then
            Cls_Other_Functions.LocalizedMsgBox("No SMS found")
            Exit Sub
        End If

        sql = "Delete Z_Bulk_SMS"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        For Each row As DataRow In dt.Rows
            cmd = New SqlCommand("INSERT INTO Z_Bulk_SMS (Total,Bulk_ID, Trasaction_Date, Sender_ID, Mobile_Number, SMS_Body, Response_Code, Status) VALUES(@val1, @val2,@val3, @val4,@val5, @val6,@val7,@val8)", con)
            cmd.Parameters.AddWithValue("@val1", dt.Rows.Count)
            cmd.Parameters.AddWithValue("@val2", row("Bulk_ID"))
            cmd.Parameters.AddWithValue("@val3", row("Trasaction_Date"))
            cmd.Parameters.AddWithValue("@val4", row("Sender_ID"))
            cmd.Parameters.AddWithValue("@val5", row("Mobile_Number"))
            cmd.Parameters.AddWithValue("@val6", row("SMS_Body"))
            cmd.Parameters.AddWithValue("@val7", row("Response_Code"))
            cmd.Parameters.AddWithValue("@val8", row("Status"))
            cmd.ExecuteNonQuery()
        Next
        con.Close()

        Frm_Print_Bulk_SMS.Total_SMS = dt.Rows.Count
        Frm_Print_Bulk_SMS.Bulk_ID = DTP_From.Value.ToString("yyyyMMdd") & "_" & DTP_TO.Value.ToString("yyyyMMdd")
        Frm_Print_Bulk_SMS.Show()
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class
