' Lists the Reservations_Log entries in a user-chosen date range, in ID order, in a grid. Load
' applies language and layout and prepares the connection; each search opens it and closes it
' again, even on failure.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Reports_Reservations_Log

    Dim sql As String

    Dim con As SqlConnection

    Dim cmd As SqlCommand

    Dim adp As SqlDataAdapter

    Private Sub Frm_Reports_Reservations_Log_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Takes the first appSettings entry by position, so reordering the config file changes the
        ' database used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        sql = "Select  Entry_Date, Category, Item, Old_Status, New_Status, Notes, ModifiedBy from Reservations_Log where entry_date >= @From and entry_date < @To  order by ID asc"

        cmd = New SqlCommand(sql, con)
        ' Time of day is dropped, so the FROM day is included from midnight.
        cmd.Parameters.AddWithValue("@From", DTP_From.Value.Date)
        ' Midnight after the chosen day, e.g. 00:00 + 1 day, so the exclusive
        ' upper bound covers the whole TO date.
        cmd.Parameters.AddWithValue("@To", DTP_TO.Value.Date.AddDays(1))
        adp = New SqlDataAdapter(cmd)

        Dim dt As New DataTable

        con.Open()
        Try
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try

        ' Binding a fresh table replaces the previous search's rows rather than appending.
        DG_Details.DataSource = dt

    End Sub


    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub
End Class
