' Shows an attendance report for one user. On load, the user combo box is filled from the users
' table. Picking or typing a name looks up that user's ID and picture. The button then lists the
' user's checked-out attendance rows in the chosen date range and totals the worked hours. The
' connection created in Load is shared by every handler and is opened and closed around each
' query. U_ID carries the looked-up ID to the report button, and an empty string means no matching
' user.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Reports_Attendance_Log

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim temp As Integer
    ''' <summary>
    ''' ID of the current user, set by the combo handlers; an empty string blocks the report.
    ''' </summary>
    Dim U_ID As String
    Private Sub Frm_Reports_Attendance_Log_Load(sender As Object, e As EventArgs) Handles Me.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)
        LayoutConfigFromMain(Me)

        ' The connection string comes from the first appSettings entry, and later handlers reuse
        ' this connection.
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        CB_Users.Items.Clear()
        sql = " select user_name FROM users order by user_name asc  "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_s As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_s)
        con.Close()
        Dim x As Int16
        Try
            x = 0
            ' If the table is empty, Rows(0) throws and the empty Catch leaves the list blank.
            Do
                CB_Users.Items.Add(dt_s.Rows(x).ItemArray(0))
                x = x + 1
            Loop Until x = dt_s.Rows.Count
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CB_Users_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Users.SelectedIndexChanged
        Try
            ' Only users whose delete flag is '0' match, so a deleted name gives no row.
            sql = " select ID,Image_File_Directory from users
                where User_Name=@User_Name and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@User_Name", CB_Users.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt_s As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_s)
            con.Close()
            ' With no matching row, Rows(0) throws and the outer Catch clears U_ID.
            U_ID = dt_s.Rows(0).ItemArray(0)
            Try
                PB_Gallery1.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dt_s.Rows(0).ItemArray(1))))
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            Catch ex As Exception
                ' Used when the stored image path is missing or unreadable.
                PB_Gallery1.BackgroundImage = Image.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            End Try
        Catch ex As Exception
            U_ID = ""
        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        If U_ID = "" Then
            LocalizedMsgBox("User selection is mandatory")
            Exit Sub
        End If


        sql = "Select Operation_Day, Status,Check_In_Date, Check_Out_Date,datediff(mi, Check_In_Date, Check_Out_Date) as [Working Minutes] from Attendance_Log where Operation_Day between @From_Date and @To_Date and status='Check Out' and U_ID=@U_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@U_ID", U_ID)
        ' The time suffixes stretch the range to cover all of both end days.
        cmd.Parameters.AddWithValue("@From_Date", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To_Date", DTP_TO.Text & " 11:59:59 PM")
        adp = New SqlDataAdapter(cmd)
        Dim dt_s As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_s)
        con.Close()
        DG.DataSource = dt_s

        T_Total.Text = "0"

        ' A row count of 1 is treated as no data, so the last grid row is never summed.
        If DG.RowCount = 1 Then
            Exit Sub
        End If

        Dim x As Integer = 0
        Do
            ' Column 4 is Working Minutes, the gap from check-in to check-out.
            T_Total.Text = CDbl(T_Total.Text) + CDbl(DG.Item(4, x).Value.ToString)
            x = x + 1
        Loop Until x = DG.RowCount - 1

        ' Converts minutes to hours, for example 90 + 45 = 135 minutes, 135 / 60 = 2.25.
        T_Total.Text = Math.Round(T_Total.Text / 60, 2)

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Repeats the selection lookup so that a typed name also updates U_ID and the picture.
    ''' </summary>
    Private Sub CB_Users_TextChanged(sender As Object, e As EventArgs) Handles CB_Users.TextChanged

        Try
            sql = " select ID,Image_File_Directory from users
                where User_Name=@User_Name and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@User_Name", CB_Users.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt_s As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt_s)
            con.Close()
            U_ID = dt_s.Rows(0).ItemArray(0)
            Try
                PB_Gallery1.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(dt_s.Rows(0).ItemArray(1))))
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            Catch ex As Exception
                PB_Gallery1.BackgroundImage = Image.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            End Try
        Catch ex As Exception
            U_ID = ""
        End Try
    End Sub
End Class
