' Lists cancelled appointments whose deletion date falls in a chosen date range and shows them in
' a grid. The load handler prepares the connection that the search handler opens and closes around
' each query.
Imports System.Data.SqlClient
Imports System.Configuration

Public Class Frm_Reports_Cancelled_Appointments
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Cancelled_Appointments_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry in the application's appSettings, read by
        ' position rather than by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = "Select Entry_Date,App_Date,Time_Range,C.Name,cancel_Reason from Appointment A ,Clients C where Cancel_Flag='1' and C.id=A.C_ID and a.delete_Date between @FromDate and @ToDate"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@FromDate", SqlDbType.DateTime).Value = Me.DTP_From.Value.Date
        ' Adding 23:59:59 to the To date's midnight takes in that whole day, so a To date of the
        ' 5th becomes the 5th at 23:59:59.
        cmd.Parameters.Add("@ToDate", SqlDbType.DateTime).Value = Me.DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            ' The connection is already open, so Fill leaves it open and the Finally block closes
            ' it.
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        Me.DG.DataSource = dt
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

End Class
