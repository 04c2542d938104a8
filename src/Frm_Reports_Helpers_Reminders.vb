Imports System.Data.SqlClient
Imports System.Configuration
''' <summary>
''' The helpers' SMS reminders (Helpers_Reminders, written by Frm_Operations_Helper_Services) that fall due
''' between two dates, with the client and helper they are for. Opened from Reports > Helpers Reports >
''' Reminders Report and from the Helper_Reminders counter of Frm_Main, which counts the reminders due up
''' to tomorrow; the To date starts on tomorrow so those show.
''' </summary>
Public Class Frm_Reports_Helpers_Reminders
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Helpers_Reminders_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        DTP_TO.Value = Today.AddDays(1)
    End Sub

    Private Sub B_Search_Click(sender As System.Object, e As System.EventArgs) Handles B_Search.Click
        sql = "select R.ID, R.Reminder_Date, C.Name as Client, C.Mobile, H.Name as Helper, R.SMS_Type, R.SMS_Body, R.Num_Month, R.Entry_Date, R.Modified_By from Helpers_Reminders R left join Clients C on C.ID = R.C_ID left join Helpers H on H.ID = R.H_ID where R.Delete_Flag='0' and R.Reminder_Date between @From and @To order by R.Reminder_Date asc, R.ID asc"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG_Details.DataSource = dt
    End Sub

    Private Sub B_Close_Click(sender As System.Object, e As System.EventArgs) Handles B_Close.Click
        Close()
    End Sub
End Class
