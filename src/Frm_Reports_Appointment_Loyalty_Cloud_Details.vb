' Loads one client's appointment loyalty rows from the cloud database into the grid, filtered by a
' date range and newest first. On load, the form applies the language and layout, builds the
' connection from Frm_Main's cloud string, and queries once; Button3 reruns the query with the
' current dates.
Imports System.Data.SqlClient
Public Class Frm_Reports_Appointment_Loyalty_Cloud_Details
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    Public Client_Code As String
    Private Sub Frm_Reports_Appointment_Loyalty_Cloud_Details_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = Frm_Main.Connection_String_Cloud
        Load_Details()
    End Sub
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Load_Details()
    End Sub
    Sub Load_Details()

        sql = " Select Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions from Appointment_Loyalty_Details
                Where Entry_Date between @From and @To 
                and Client_Code=@Client_Code order by id desc
"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' Adding 86399 seconds makes the end of the range 23:59:59, so entries on the last day are
        ' included; for example, To = 5 Jan gives 5 Jan 23:59:59.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.AddSeconds(86399))
        ' A Client_Code that was never set is sent as an empty string.
        cmd.Parameters.AddWithValue("@Client_Code", If(Client_Code, String.Empty))
        adp = New SqlDataAdapter(cmd)
        Dim Dt As New DataTable()
        con.Open()
        ' Finally closes the connection even when the query throws.
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt)
        Finally
            con.Close()
        End Try
        DG.DataSource = (Dt)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
