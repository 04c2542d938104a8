' Lists client session entries, with client names, whose entry date falls within a chosen date
' range; the load handler prepares the connection that each search opens and closes.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Reports_Client_Sessions
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Frm_Reports_Client_Sessions_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ' set layout
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is taken by position, from the first appSettings entry.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Search_Click(sender As System.Object, e As System.EventArgs) Handles B_Search.Click
        sql = "Select C.Name, cs.Entry_Date,cs.Accumulated_Sessions,cs.Remarks,cs.Employee from Client_Sessions CS, Clients C where C.ID=CS.C_ID and Cs.Entry_date  between  @From and @To  order by cs.id asc"

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' Extending To to 23:59:59 makes BETWEEN include the whole last day, so picking 5 March
        ' gives 5 March 23:59:59.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.Add(New TimeSpan(23, 59, 59)))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        DG_Details.DataSource = dt
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub
End Class
