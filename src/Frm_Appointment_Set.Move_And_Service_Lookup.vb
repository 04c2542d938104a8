' Moves an appointment to a new appointment number. The first transaction reads the selected
' room's name and reservation count, allocates the next number and inserts a header row for it. A
' second transaction writes one Appointment_Details row per service in the grid under that number.
' If both succeed, the move is saved through B_Save_Click and, unless Skip_Value is "1", a third
' transaction flags the source appointment as deleted before the appointment board reloads. The
' steps share the form fields A_ID, Room_ID and con, and Transaction_Failed decides whether each
' later step runs.
Imports System.Data.SqlClient

Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Each transaction closes con if it is open, reopens it and closes it again in Finally. A
    ''' failure rolls back only the current transaction, so steps already committed stay in place.
    ''' </summary>
    Private Sub B_Confirm_Move_Click(sender As Object, e As EventArgs) Handles B_Confirm_Move.Click
        new_flag = 1
        Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            transaction = con.BeginTransaction
            Transaction_Failed = "0"


            sql = " select Room,Reservations FROM Setup_Rooms where ID =@Room_ID  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Room_ID", If(Room_ID, ""))
            adp = New SqlDataAdapter(cmd)
            Dim dt6 = New DataTable
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt6)
            DG_TEMP.DataSource = dt6
            ' Only the first result row is read. The reservation count is raised by one (3 becomes
            ' 4) and is lowered back once the source appointment has been flagged deleted.
            CB_Room.Text = DG_TEMP.Item(0, 0).Value.ToString
            Room_Allowed_Reservations = DG_TEMP.Item(1, 0).Value.ToString
            Room_Allowed_Reservations = CInt(Room_Allowed_Reservations) + 1
            '-------------------GENERATE NEW A_ID--------------------------------------------------

            sql = " select Max(A_id) from Appointment "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt = New DataTable
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            DG_TEMP.DataSource = dt
            ' Max returns NULL on an empty table, which reads as empty text, so numbering starts
            ' at 1. Otherwise a maximum of 41 gives 42. The read and the insert share one
            ' transaction.
            If DG_TEMP.Item(0, 0).Value.ToString = "" Then
                A_ID = "1"
            Else
                A_ID = CInt(DG_TEMP.Item(0, 0).Value.ToString) + 1
            End If


            ' The header row holds only the number and Delete_Flag '1'. It reserves A_ID for the
            ' detail rows written next.
            sql = " Insert into Appointment (A_ID,Delete_Flag) values (@A_ID,'1')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            cmd.ExecuteNonQuery()


            transaction.Commit()
        Catch ex As Exception
            If Not (transaction Is Nothing) Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        '---------------------'SAVE APPOINTMENT DETAILS----------------------------------------------
        If Transaction_Failed = "1" Then Exit Sub
        ' These checks run only after the header insert has committed, so leaving here keeps that
        ' reserved header row.
        If C_ID = "" Then
            MsgBox("Client Selection is mandatory")
            Exit Sub
        ElseIf CB_Room.Text = "" Then
            MsgBox("Room Selection is mandatory")
            Exit Sub
        ElseIf DG_Details.RowCount = "1" Then
            MsgBox("Services are mandatory")
            Exit Sub
        End If

        Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            transaction = con.BeginTransaction
            Transaction_Failed = "0"

            Dim i As Integer

            ' The loop writes rows 0 through RowCount-2. For example, RowCount 4 writes rows 0, 1
            ' and 2.
            Do
                Dim Check_Duplicate = DG_Details.Item(4, i).Value.ToString
                Check_Duplicate = DG_Details.Item(5, i).Value.ToString
                sql = " Insert into Appointment_Details (A_ID,App_Date,Service_Id,Room_ID,Therapist_ID,C_id,delete_flag)  values (@A_ID,@App_Date,@Service_Id,@Room_ID,@Therapist_ID,@C_id,'0')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                cmd.Parameters.AddWithValue("@App_Date", If(Appointment_Date, ""))
                ' The service comes from column 5 of each row. Appointment number, date, room,
                ' therapist and client are the same for every row.
                cmd.Parameters.AddWithValue("@Service_Id", DG_Details.Item(5, i).Value.ToString)
                cmd.Parameters.AddWithValue("@Room_ID", If(Room_ID, ""))
                cmd.Parameters.AddWithValue("@Therapist_ID", If(Therapist_ID, ""))
                cmd.Parameters.AddWithValue("@C_id", If(C_ID, ""))
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                i = i + 1
            Loop Until i = DG_Details.RowCount - 1
            transaction.Commit()
        Catch ex As Exception
            If Not (transaction Is Nothing) Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try

        '-------------------------------------------------------------------------
        If Transaction_Failed = "0" Then
            ' B_Save_Click runs only when every detail row has committed.
            B_Save_Click(Nothing, Nothing)
        End If

        '-----------------------------------------
        If Not (Skip_Value = "1") AndAlso Transaction_Failed = "0" Then
            ' NEW_A_ID keeps the new number while A_ID briefly points at Source_A_ID. This lets
            ' the update and Clear_APT_Loader act on the source appointment. A Skip_Value of "1"
            ' leaves the source untouched.
            NEW_A_ID = A_ID
            A_ID = Source_A_ID

            Try
                transaction = Nothing
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()
                transaction = con.BeginTransaction
                Transaction_Failed = "0"

                sql = " update Appointment set delete_flag='1',delete_user=@delete_user,delete_date =@delete_date  where A_ID= @A_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@delete_user", Frm_Login.T_USER.Text.ToUpper)
                ' The delete user is the login box text in upper case, and the delete date is Now
                ' stored as text.
                cmd.Parameters.AddWithValue("@delete_date", CStr(Now))
                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()
                Clear_APT_Loader()
                transaction.Commit()
            Catch ex As Exception
                If Not (transaction Is Nothing) Then
                    transaction.Rollback()
                End If
                If con.State = ConnectionState.Open Then con.Close()
                Transaction_Failed = "1"
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            Finally
                If con.State = ConnectionState.Open Then con.Close()
            End Try
            '-------------------------------------------------------------------
            If Transaction_Failed = "0" Then

                ' A_ID is restored to the new appointment. The board receives ThisRow, ThisCol and
                ' new_load "0" before Load_Grid, so it reloads at the current cell.
                A_ID = NEW_A_ID
                Room_Allowed_Reservations = CInt(Room_Allowed_Reservations) - 1
                Frm_Appointment_Load.ThisRow = ThisRow
                Frm_Appointment_Load.ThisCol = ThisCol
                Frm_Appointment_Load.new_load = "0"
                Frm_Appointment_Load.Load_Grid()
                Source_Receiver = ""
                ' These buttons act on the moved appointment now held in A_ID.
                B_Move_To_Orders.Visible = True
                B_Update.Visible = True
                B_Delete.Visible = True
            End If
        End If
    End Sub

    Private Sub Label6_DoubleClick(sender As Object, e As EventArgs)
        ' Receiver "Old" is set before Show so the service loader sees it when it opens.
        Frm_Service_Loader.Receiver = "Old"
        Frm_Service_Loader.Show()
    End Sub

    ''' <summary>
    ''' Hover and leave switch L_Services between blue and firebrick.
    ''' </summary>
    Private Sub Label6_MouseHover(sender As Object, e As EventArgs)
        L_Services.ForeColor = System.Drawing.Color.Blue
    End Sub

    Private Sub Label6_MouseLeave(sender As Object, e As EventArgs)
        L_Services.ForeColor = System.Drawing.Color.Firebrick
    End Sub

    Private Sub CB_Services_TextChanged(sender As Object, e As EventArgs) Handles CB_Services.TextChanged
        Try


            ' The lookup runs on every text change, outside any transaction. It matches only
            ' non-deleted descriptions equal to the exact combo text.
            sql = " select ID,Duration  FROM Setup_Description where delete_flag ='0' and Description =@Description  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Description", CB_Services.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt6 = New DataTable
            ' If the connection is already open, Open throws and the catch hides the error.
            con.Open()
            cmd.CommandTimeout = 360
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt6)
            con.Close()
            DG_TEMP.DataSource = dt6
            ' Only the first matching service is used. With no match the exception is swallowed,
            ' and Service_ID and Service_Duration are cleared.
            Service_ID = DG_TEMP.Item(0, 0).Value.ToString
            Service_Duration = DG_TEMP.Item(1, 0).Value.ToString

        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            Service_ID = Nothing
            Service_Duration = Nothing
        End Try
    End Sub


    Private Sub L_Free_Session_DoubleClick(sender As Object, e As EventArgs) Handles L_Free_Session.DoubleClick
        ' Client_Code and the From date (six months before today) are set before Show and
        ' Load_Details, so the details load for this client over that range.
        Frm_Reports_Appointment_Loyalty_Cloud_Details.Client_Code = Client_Code
        Frm_Reports_Appointment_Loyalty_Cloud_Details.DTP_From.Text = Today.AddMonths(-6)
        Frm_Reports_Appointment_Loyalty_Cloud_Details.Show()
        Frm_Reports_Appointment_Loyalty_Cloud_Details.Load_Details()
    End Sub
End Class
