' Lists rows of Scheduled_Tasks whose next date falls in a chosen range, filtered by status text
' and an optional schedule type, colours them by status, and lets the user complete or soft-delete
' the selected task. The Load handler must run first, since it creates the shared connection that
' every query opens and closes. Clicking a grid cell stores the row's ID in Task_ID and shows
' Panel1 only for Active tasks. The Complete and Delete handlers act on Task_ID and the selected
' row, then call the B_Load handler again to refresh the grid.
#Region "Imports"

Imports System.Data.SqlClient
Imports System.Security.Cryptography
Imports System.Drawing.Printing
Imports Newtonsoft.Json
Imports System.Configuration

#End Region

Public Class Frm_Operations_Scheduled_Tasks_Management
#Region "Variables"
    ''' <summary>
    ''' sql, cmd and adp are reassigned by each handler, so no handler relies on a value left by
    ''' another.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Set by DG_CellContentClick from grid column 1; while it is Nothing, the update commands bind
    ''' an empty string instead.
    ''' </summary>
    Dim Task_ID As String

#End Region

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        ' An empty schedule type drops that filter. Both queries skip soft-deleted rows and match
        ' Status as a substring, so an empty CB_Status matches every status.
        If CB_Schedule_Type.Text = "" Then
            sql = " Select ID, Start_Date, Schedule_Type, Details, Next_Date, Recurrent_Type, Recurrent_Period,Status,Recurrent_Flag   from Scheduled_Tasks where Next_date between @From and @To and Status like '%' + @Status + '%' and delete_flag='0'"
        Else
            sql = " Select ID, Start_Date, Schedule_Type, Details, Next_Date, Recurrent_Type, Recurrent_Period,Status,Recurrent_Flag   from Scheduled_Tasks where Next_date between @From and @To and Status like '%' + @Status + '%' and schedule_Type = @Schedule_Type  and delete_flag='0'"

        End If

        cmd = New SqlCommand(sql, con)
        ' The appended times make BETWEEN cover both whole days, e.g. From 1 Mar to 31 Mar still
        ' includes a task due 31 Mar at 6 PM.
        cmd.Parameters.AddWithValue("@From", DTP_From.Text & " 00:00:00 AM")
        cmd.Parameters.AddWithValue("@To", DTP_TO.Text & " 11:59:59 PM")
        cmd.Parameters.AddWithValue("@Status", CB_Status.Text)
        ' Always added; the first query simply does not reference it.
        cmd.Parameters.AddWithValue("@Schedule_Type", CB_Schedule_Type.Text)

        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        Try
            con.Open()
            ' The select runs once here and again inside Fill, which loads the rows into dt.
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
        Finally
            con.Close()
        End Try
        ' Grid indexes used from here on are each query column's position plus one: ID is 1,
        ' Next_Date 5, Status 8, Recurrent_Flag 9.
        DG.DataSource = dt
        If dt.Rows.Count > 0 Then
            ' Hides ID and Recurrent_Flag from view, but their values stay readable by the
            ' Complete handler.
            DG.Columns(1).Visible = False
            DG.Columns(9).Visible = False
            Dim i As Integer = 0
            ' Colours every row except the last, which the click handler also treats as no task;
            ' e.g. 3 tasks give RowCount 4, so i runs from 0 to 2.
            Do
                If DG.Item(8, i).Value.ToString = "Complete" Then
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.White
                Else
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.White
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If

                i += 1
            Loop Until i = DG.RowCount - 1
            ' Leaves no task selected until the user clicks one.
            DG.Rows(0).Selected = False
        End If
    End Sub

    Private Sub Frm_Operations_Scheduled_Tasks_Management_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' The connection string is the first entry in appSettings.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)


    End Sub

    ''' <summary>
    ''' Swallows every key, so the status can only be picked from the list.
    ''' </summary>
    Private Sub CB_Status_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Status.KeyPress
        e.Handled = True
    End Sub

    Private Sub CB_Schedule_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Schedule_Type.KeyPress
        ' Blocks the apostrophe (character code 39), while all other keys are typed normally.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Relies on a selected row existing, and ignores clicks on the grid's last row.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            Task_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString

            If DG.Item(8, DG.SelectedRows(0).Index).Value.ToString = "Active" Then
                Panel1.Visible = True
            Else
                Panel1.Visible = False
            End If
        End If
    End Sub

    Private Sub B_Complete_Tasks_Click(sender As Object, e As EventArgs) Handles B_Complete_Tasks.Click
        Dim msg, style, title, response
        msg = "Are you sure you want to Complete the selected Task ?"
        style = vbYesNo + vbCritical + vbDefaultButton2
        title = "Confirm Complete !"
        response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
        If response = vbYes Then


            sql = " Update Scheduled_Tasks set Status ='Complete' where id = @ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", If(Task_ID, ""))

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Dim Next_date As String
            ' A trimmed Recurrent_Flag of "1" creates the next occurrence from the current
            ' Next_Date plus the period: Days adds n, Weeks adds 7n and Months adds n months. For
            ' example, 10 Jan with Weeks and 2 gives 24 Jan. Any other type leaves Next_date
            ' Nothing, which is then bound as an empty string.
            If DG.Item(9, DG.SelectedRows(0).Index).Value.ToString.Trim = "1" Then
                If DG.Item(6, DG.SelectedRows(0).Index).Value.ToString = "Days" Then
                    ' The Date result is stored as a String, converted using the current culture.
                    Next_date = CDate(DG.Item(5, DG.SelectedRows(0).Index).Value.ToString).AddDays(CInt(DG.Item(7, DG.SelectedRows(0).Index).Value.ToString))
                ElseIf DG.Item(6, DG.SelectedRows(0).Index).Value.ToString = "Weeks" Then
                    Next_date = CDate(DG.Item(5, DG.SelectedRows(0).Index).Value.ToString).AddDays(CInt(DG.Item(7, DG.SelectedRows(0).Index).Value.ToString) * 7)
                ElseIf DG.Item(6, DG.SelectedRows(0).Index).Value.ToString = "Months" Then
                    Next_date = (CDate(DG.Item(5, DG.SelectedRows(0).Index).Value.ToString).AddMonths(CInt(DG.Item(7, DG.SelectedRows(0).Index).Value.ToString)))
                End If

                ' The new row copies the type, details and recurrence; its start date is the
                ' completed row's Next_Date, and it is always recurrent, Active and not deleted.
                sql = " Insert into Scheduled_Tasks(Start_Date, Schedule_Type,Details, Next_Date, Recurrent_type,Recurrent_Period, Recurrent_Flag, Status, Delete_Flag ) Values (  @Start_Date, @Schedule_Type, @Details, @Next_Date, @Recurrent_Type, @Recurrent_Period,'1','Active','0')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Start_Date", DG.Item(5, DG.SelectedRows(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Schedule_Type", DG.Item(3, DG.SelectedRows(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Details", DG.Item(4, DG.SelectedRows(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Next_Date", If(Next_date, ""))
                cmd.Parameters.AddWithValue("@Recurrent_Type", DG.Item(6, DG.SelectedRows(0).Index).Value.ToString)
                cmd.Parameters.AddWithValue("@Recurrent_Period", DG.Item(7, DG.SelectedRows(0).Index).Value.ToString)

                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            ' Runs whether or not a follow-up row was inserted; the reload keeps the current
            ' filter values.
            Cls_Other_Functions.LocalizedMsgBox("Schedule Completed Successfully")
            Panel1.Visible = False
            B_Load_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub B_Delete_Task_Click(sender As Object, e As EventArgs) Handles B_Delete_Task.Click
        Dim msg, style, title, response
        msg = "Are you sure you want to Delete the selected Task ?"
        style = vbYesNo + vbCritical + vbDefaultButton2
        title = "Confirm Delete !"
        response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
        If response = vbYes Then


            ' Soft delete: the row stays in the table, but Delete_Flag '1' excludes it from both
            ' load queries.
            sql = " Update Scheduled_Tasks set Delete_Flag ='1', Delete_Date = @Delete_Date, Delete_User = @Delete_User where id = @ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
            ' Records the login form's user name in upper case, with the time taken as text from
            ' Now.
            cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@ID", If(Task_ID, ""))

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()


            Cls_Other_Functions.LocalizedMsgBox("Schedule Delete Successfully")
            Panel1.Visible = False
            B_Load_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Changing either filter has no effect until Load is clicked.
    ''' </summary>
    Private Sub CB_Schedule_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Schedule_Type.SelectedIndexChanged

    End Sub

    Private Sub CB_Status_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Status.SelectedIndexChanged

    End Sub
End Class
