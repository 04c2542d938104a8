' Handles check-out, check-in and cancellation for one appointment on this form, plus the service
' and room lookups and keystroke filters behind its combo boxes. Check-out reads the order's
' status inside a transaction, may open Frm_Operations_New to cash the order and shorten the
' appointment to now, then saves through B_Update_Click. Check-in stamps times, recomputes units,
' saves through B_Save_Click or B_Update_Click and hands the appointment to a new order.
' Cancellation soft-deletes the appointment in a transaction and can send an SMS that joins that
' same transaction. All handlers share form-level fields (Con, transaction, cmd, adp, sql,
' DG_TEMP, Transaction_Failed, source), and the lookups open Con without checking its state, so
' they rely on the other handlers having closed it.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on both check and uncheck. Check_Attribute_Flags and the final Load_Grid run either
    ''' way, unless the user answers No at the first prompt.
    ''' </summary>
    Private Sub CB_CheckOut_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckOut.CheckedChanged
        Check_Attribute_Flags()
        ' A RowCount of 0 or 1 counts as no services, so checkout needs two or more DG_Details
        ' rows.
        If (CB_CheckOut.Checked = True And DG_Details.RowCount <> 1 And DG_Details.RowCount <> 0) Then


            Dim msg, style, title, response
            msg = "Are you sure you want To Proceed With CheckOut ?"   ' Define message.
            ' vbDefaultButton2 makes No the default button, so pressing Enter backs out.
            style = vbYesNo + vbCritical + vbDefaultButton2    ' Define buttons.
            title = "Confirm CheckOut !"    ' Define title.
            ' Display message.
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbNo Then    ' User chose No.
                Exit Sub
            End If
            Try
                ' transaction is cleared first so the inner Catch only rolls back a transaction
                ' begun in this attempt.
                transaction = Nothing
                ' Con is closed and reopened so BeginTransaction runs on a freshly opened
                ' connection.
                If Con.State = ConnectionState.Open Then
                    Con.Close()
                End If
                Con.Open()
                transaction = Con.BeginTransaction()
                ' Transaction_Failed is reset here and set to "1" only by the inner Catch; the
                ' code after the inner Try reads it to decide whether to save.
                Transaction_Failed = "0"

                ' source is a form-level field and is left at "Checkout" for the B_Update_Click
                ' call below.
                source = "Checkout"
                Already_Checked_In = ""
                Try
                    sql = "Select O_Status,Payment_Flag from Order_Main where A_ID=@A_ID "
                    cmd = New SqlCommand(sql, Con)
                    cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable()
                    ' SqlClient rejects a command on a connection with a pending local transaction
                    ' unless its Transaction is set, so every command in this block is enlisted.
                    cmd.Transaction = transaction
                    cmd.CommandTimeout = 360
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    DG_TEMP.DataSource = dt
                    ' Column 0 is O_Status and column 1 is Payment_Flag. If either is not "1",
                    ' cashing is offered. If no order row exists, Item(0, 0) throws and the inner
                    ' Catch rolls back and reports failure.
                    If DG_TEMP.Item(0, 0).Value.ToString.Trim <> "1" Or DG_TEMP.Item(1, 0).Value.ToString.Trim <> "1" Then
                        msg = "Are you sure you want to Cash the Order ?"   ' Define message.
                        style = vbYesNo + vbCritical + vbDefaultButton2    ' Define buttons.
                        title = "Confirm Cash !"    ' Define title.
                        ' Display message.
                        response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
                        If response = vbYes Then    ' User chose Yes.

                            ' Only an order whose O_Status is not "1" opens the order form. When
                            ' only Payment_Flag differs, a Yes answer goes straight to the commit.
                            If DG_TEMP.Item(0, 0).Value.ToString.Trim <> "1" Then

                                ' The constant '1' fills column 0, which is why the indexes read
                                ' below start at 1 for Order#.
                                sql = " Select '1',O_ID as [Order#],OM.O_Date as [Date], C.Name,C.ID,C.Fidelity_Discount,C.Account_Balance,C.Room,om.A_ID,om.Col_ID from Order_Main om, Clients C where A_ID=@A_ID  and om.C_ID =C.ID "
                                cmd = New SqlCommand(sql, Con)
                                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                                adp = New SqlDataAdapter(cmd)
                                Dim dto As New DataTable()
                                cmd.Transaction = transaction
                                cmd.CommandTimeout = 360
                                adp.SelectCommand.ExecuteNonQuery()
                                adp.Fill(dto)
                                DG_TEMP.DataSource = dto

                                ' Indexes follow the select list: 1 Order#, 2 Date, 3 Name, 4 ID,
                                ' 5 Fidelity_Discount, 6 Account_Balance, 8 A_ID, 9 Col_ID.
                                Frm_Operations_New.O_ID = DG_TEMP.Item(1, 0).Value.ToString
                                Frm_Operations_New.Entry_date = DG_TEMP.Item(2, 0).Value.ToString
                                Frm_Operations_New.T_Client_Name.Text = DG_TEMP.Item(3, 0).Value.ToString
                                Frm_Operations_New.C_ID = DG_TEMP.Item(4, 0).Value.ToString
                                Frm_Operations_New.Client_Discount = DG_TEMP.Item(5, 0).Value.ToString
                                Frm_Operations_New.Balance_Before = DG_TEMP.Item(6, 0).Value.ToString
                                Frm_Operations_New.A_ID = DG_TEMP.Item(8, 0).Value.ToString
                                Frm_Operations_New.Col_ID = DG_TEMP.Item(9, 0).Value.ToString

                                Frm_Operations_New.receiver = "Open Existing"
                                Frm_Operations_New.Cash = "1"
                                ' VISA takes precedence over the cash buttons. With cash, the
                                ' currency follows whichever of RB_Cash_Main or RB_CASH_Secondary
                                ' is checked, and Payment_Currency is left untouched if neither
                                ' is.
                                If RB_Visa.Checked = True Then
                                    Frm_Operations_New.Payment_Method = "VISA"
                                Else
                                    If RB_Cash_Main.Checked = True Then
                                        Frm_Operations_New.Payment_Currency = "Cash USD"
                                    ElseIf RB_CASH_Secondary.Checked = True Then
                                        Frm_Operations_New.Payment_Currency = "Cash LBP"

                                    End If
                                    Frm_Operations_New.Payment_Method = "CASH"
                                End If
                                ' Discount is only ever set to "Yes" here; an unchecked box leaves
                                ' Frm_Operations_New.Discount as it was.
                                If CB_Discount.Checked = True Then
                                    Frm_Operations_New.Discount = "Yes"
                                End If

                                ' Show is modeless, so the code below and the commit run while the
                                ' order form is open.
                                Frm_Operations_New.Show()

                                ' Only a non-deleted appointment row counts; a missing row makes
                                ' Item(0, 0) throw and rolls the transaction back.
                                sql = "Select CheckOut_Date from Appointment where A_ID=@A_ID and delete_Flag='0'"
                                cmd = New SqlCommand(sql, Con)
                                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                                adp = New SqlDataAdapter(cmd)
                                Dim dtaa As New DataTable()
                                cmd.Transaction = transaction
                                cmd.CommandTimeout = 360
                                adp.SelectCommand.ExecuteNonQuery()
                                adp.Fill(dtaa)
                                DG_TEMP.DataSource = dtaa
                                Dim t2 As Date = DG_TEMP.Item(0, 0).Value.ToString.Trim
                                ' An appointment scheduled to end later than now is cut short:
                                ' T_TO_DATE becomes now and the duration runs from T_From_Date to
                                ' now.
                                If t2 > Now Then
                                    Dim k2 = Now.Subtract(T_From_Date.Text)
                                    T_TO_DATE.Text = Now
                                    ' Minutes are built from the Hours and Minutes parts of the
                                    ' span; for example, start 13:20 and now 14:07 gives 0 * 60 +
                                    ' 47 = 47.
                                    T_Duration.Text = ((k2.Hours * 60) + k2.Minutes)
                                    ' With "Appointment Units" set to "5", the duration is counted
                                    ' in 5-minute blocks. Any other value or a missing key gives
                                    ' 15-minute blocks, so 47 minutes becomes Ceiling(9.4) = 10 or
                                    ' Ceiling(3.13) = 4.
                                    If ConfigurationManager.AppSettings.Get("Appointment Units") = "5" Then
                                        Units = System.Math.Ceiling(T_Duration.Text / 5)
                                    Else
                                        Units = System.Math.Ceiling(T_Duration.Text / 15)
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Commit is reached even when the user declined to cash, so the transaction
                    ' ends either way.
                    transaction.Commit()
                Catch ex As Exception
                    ' Rollback runs only if BeginTransaction succeeded, and setting the flag to
                    ' "1" below stops the update from running.
                    If Not transaction Is Nothing Then
                        transaction.Rollback()
                    End If
                    If Con.State = ConnectionState.Open Then
                        Con.Close()
                    End If
                    Transaction_Failed = "1"
                    Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
                Finally
                    ' Finally closes Con after a commit as well, so the lookup handlers can open
                    ' it again later.
                    If Con.State = ConnectionState.Open Then
                        Con.Close()
                    End If
                End Try
                ' The update runs only after a committed transaction, so the shortened T_TO_DATE,
                ' T_Duration and Units are already in place when it runs.
                If Transaction_Failed = "0" Then
                    B_Update_Click(Nothing, Nothing)
                End If
                ' The form closes whether checkout succeeded or failed. The outer catch reports
                ' errors such as a failed Open.
                Close()
            Catch ex As Exception
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            End Try
        End If
        ' The appointment grid on Frm_Appointment_Load is reloaded after every toggle that got
        ' past the first prompt, whether checkout ran or not.
        Frm_Appointment_Load.Load_Grid()
    End Sub

    ''' <summary>
    ''' Each attribute checkbox only delegates, so toggling any of them runs the same
    ''' Check_Attribute_Flags call.
    ''' </summary>
    Private Sub CB_Complimentary_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Complimentary.CheckedChanged
        Check_Attribute_Flags()
    End Sub

    Private Sub CB_Packages_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Packages.CheckedChanged
        Check_Attribute_Flags()
    End Sub

    Private Sub CB_General2_CheckedChanged(sender As Object, e As EventArgs) Handles CB_General2.CheckedChanged
        Check_Attribute_Flags()
    End Sub

    Private Sub CB_General3_CheckedChanged(sender As Object, e As EventArgs) Handles CB_General3.CheckedChanged
        Check_Attribute_Flags()
    End Sub


    Private Sub CB_Requested_Therapist_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Requested_Therapist.CheckedChanged
        Check_Attribute_Flags()
    End Sub

    ''' <summary>
    ''' Only Backspace (character code 8) reaches the combo box, and every other typed key is
    ''' swallowed, so the text changes only by picking from the list or deleting.
    ''' </summary>
    Private Sub CB_Services_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Services.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Lookup is by description text, and the first matching row wins. If nothing matches, or Con
    ''' is already open, the exception is swallowed and Service_ID and Service_Duration are
    ''' cleared.
    ''' </summary>
    Private Sub CB_Services_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Services.SelectedIndexChanged
        Try
            sql = " select ID,Duration  FROM Setup_Description where delete_flag ='0' and Description =@Description  "
            cmd = New SqlCommand(sql, Con)
            cmd.Parameters.AddWithValue("@Description", CB_Services.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            Con.Open()
            cmd.CommandTimeout = 360
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            Con.Close()
            ' DG_TEMP is a scratch grid shared by all handlers; binding dt replaces whatever the
            ' previous query left in it.
            DG_TEMP.DataSource = dt
            Service_ID = DG_TEMP.Item(0, 0).Value.ToString
            Service_Duration = DG_TEMP.Item(1, 0).Value.ToString
        Catch ex As Exception
            Service_ID = Nothing
            Service_Duration = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Same Backspace-only filter as CB_Services, so a room can only be picked from the list.
    ''' </summary>
    Private Sub CB_Room_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Room.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Lookup is by room name, and the first matching row wins. On no match or an open Con, Room_ID
    ''' is cleared and Room_Allowed_Reservations keeps its previous value.
    ''' </summary>
    Private Sub CB_Room_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Room.SelectedIndexChanged
        Try
            sql = " select ID,Reservations  FROM Setup_Rooms where delete_flag ='0' and Room =@Room  "
            cmd = New SqlCommand(sql, Con)
            cmd.Parameters.AddWithValue("@Room", CB_Room.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            Con.Open()
            cmd.CommandTimeout = 360
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            Con.Close()
            DG_TEMP.DataSource = dt
            Room_ID = DG_TEMP.Item(0, 0).Value.ToString
            Room_Allowed_Reservations = DG_TEMP.Item(1, 0).Value.ToString
        Catch ex As Exception
            Room_ID = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Passes the appointment's client, therapist, room and date to Frm_Operations_New in "Many"
    ''' mode as a new order, then closes this form. Unlike B_Move_To_Orders_Click, it saves nothing
    ''' and checks no rows.
    ''' </summary>
    Private Sub B_Move_To_Order_All_Click(sender As Object, e As EventArgs)
        Frm_Operations_New.A_ID = A_ID
        Frm_Operations_New.C_ID = C_ID
        Frm_Operations_New.Therapist_Id = Therapist_ID
        Frm_Operations_New.Room_ID = Room_ID
        Frm_Operations_New.App_Date = Appointment_Date
        Frm_Operations_New.T_Client_Name.Text = T_Client_Name.Text
        Frm_Operations_New.Client_Discount = Client_Discount
        Frm_Operations_New.Receiver_Appt = "Many"
        Frm_Operations_New.receiver = "New Order"
        Frm_Operations_New.Show()

        Close()
    End Sub

    Private Sub B_Move_To_Orders_Click(sender As Object, e As EventArgs) Handles B_Move_To_Orders.Click
        ' Check-in needs two or more DG_Details rows; otherwise the Else branch asks for a service
        ' first.
        If DG_Details.RowCount <> 1 And DG_Details.RowCount <> 0 Then


            Dim msg, style, title, response
            msg = "Are you sure you want to Proceed with CheckIn ?"   ' Define message.
            style = vbYesNo + vbCritical + vbDefaultButton2    ' Define buttons.
            title = "Confirm CheckIn !"    ' Define title.
            ' Display message.
            response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
            If response = vbNo Then    ' User chose No.
                Exit Sub
            End If

            ' Skip_Value is reset to "0" before the save. If it reads "1" afterwards, the method
            ' exits without opening the order form or closing.
            Skip_Value = "0"
            If CB_CheckIn.Checked = False Then
                CB_CheckIn.Checked = True
            End If
            ' The check-in time is appended to the client name and the expected end time to the
            ' room text; at 14:10 with a 60-minute duration this gives "Client - 02:10 PM" and
            ' "Room 3 - 03:10 PM".
            T_Client_Name.Text = T_Client_Name.Text & " - " & Format(Now, "hh:mm tt")
            CB_Room.Text = CB_Room.Text & " - " & Format(Now.AddMinutes(T_Duration.Text), "hh:mm tt")
            ' T_TO_DATE becomes now plus the duration, so the check below is false when T_Duration
            ' is zero or negative, and Units then stays as it was.
            T_TO_DATE.Text = Now.AddMinutes(T_Duration.Text)
            If CDate(T_TO_DATE.Text) > Now Then
                ' Units cover the span from T_From_Date to the new end. For example, start 14:00,
                ' check-in at 14:10 and 60 minutes gives 70 minutes, which is 14 five-minute units
                ' or Ceiling(4.67) = 5 fifteen-minute units.
                Dim x = Now.AddMinutes(CInt(T_Duration.Text))
                Dim k2 = x.Subtract(CDate(T_From_Date.Text))
                If ConfigurationManager.AppSettings.Get("Appointment Units") = "5" Then
                    Units = System.Math.Ceiling(((k2.Hours * 60) + k2.Minutes) / 5)
                Else
                    Units = System.Math.Ceiling(((k2.Hours * 60) + k2.Minutes) / 15)
                End If
            End If
            ' Whichever of B_Save or B_Update is visible decides between a first save and an
            ' update; source is set to "Move Services" before either call.
            If B_Save.Visible = True Then
                source = "Move Services"
                B_Save_Click(Nothing, Nothing)
            ElseIf B_Update.Visible = True Then
                source = "Move Services"
                B_Update_Click(Nothing, Nothing)
            End If
            ' Transaction_Failed is the shared form-level flag. In this file's handlers it is "0"
            ' after a commit and "1" after a rollback.
            If Transaction_Failed = "0" Then

                If Skip_Value = "1" Then
                    Exit Sub
                End If
                ' Any value other than exactly "False", including a missing key, opens the order
                ' form.
                If ConfigurationManager.AppSettings.Get("Appointment Sales Automation") <> "False" Then
                    Frm_Operations_New.Room = CB_Room.Text
                    Frm_Operations_New.Room_ID = Room_ID
                    Frm_Operations_New.A_ID = A_ID
                    Frm_Operations_New.Col_ID = Col_ID
                    Frm_Operations_New.C_ID = C_ID
                    Frm_Operations_New.App_Date = Appointment_Date
                    Frm_Operations_New.T_Client_Name.Text = T_Client_Name.Text
                    Frm_Operations_New.Client_Discount = Client_Discount
                    ' Receiver_Appt is "One" here, against "Many" in B_Move_To_Order_All_Click.
                    Frm_Operations_New.Receiver_Appt = "One"
                    Frm_Operations_New.receiver = "New Order"
                    Frm_Operations_New.Duration = T_Duration.Text
                    ' Package_Flag is only ever set to "1" here; an unchecked box leaves it
                    ' unchanged.
                    If CB_Packages.Checked = True Then
                        Frm_Operations_New.Package_Flag = "1"
                    End If
                    Frm_Operations_New.Show()

                End If
                If CB_CheckIn.Checked = False Then
                    CB_CheckIn.Checked = True
                End If
                Close()

            End If
        Else
            MsgBox("Add Service before checking in")
        End If
    End Sub

    Private Sub CB_Cancel_Appointment_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Cancel_Appointment.CheckedChanged
        If CB_Cancel_Appointment.Checked = True Then
            P_Cancellation.Visible = True
        Else
            P_Cancellation.Visible = False
        End If
    End Sub

    Private Sub B_Confirm_Cancellation_Click(sender As Object, e As EventArgs) Handles B_Confirm_Cancellation.Click
        ' An empty reason blocks cancellation. Because typing is filtered by
        ' CB_Cancellation_Reason_KeyPress, a reason normally comes from the list.
        If CB_Cancellation_Reason.Text = "" Then
            MsgBox("Cancellation Reason is mandatory")
            Exit Sub
        End If
        Dim msg, style, title, response
        msg = "Are you sure you want to Cancel the Appointment ?"   ' Define message.
        style = vbYesNo + vbCritical + vbDefaultButton2    ' Define buttons.
        title = "Confirm Delete !"    ' Define title.
        ' Display message.
        response = Cls_Other_Functions.LocalizedMsgBox(msg, style, title)
        If response = vbYes Then    ' User chose Yes.
            Try
                transaction = Nothing
                ' con and Con are the same field because Visual Basic names are case-insensitive;
                ' it is closed and reopened before the transaction begins.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                con.Open()

                transaction = con.BeginTransaction()
                Transaction_Failed = "0"

                ' Cancellation is a soft delete: the row stays, with Cancel_Flag and delete_flag
                ' set to '1', the reason, the upper-cased login user and the current time stored
                ' as text.
                sql = " update Appointment set Cancel_Flag='1', Cancel_Reason=@Cancel_Reason ,delete_flag='1',delete_user=@Delete_User,delete_date =@Delete_Date  where A_ID= @A_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Cancel_Reason", CB_Cancellation_Reason.Text)
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                cmd.Transaction = transaction
                cmd.CommandTimeout = 360
                cmd.ExecuteNonQuery()

                ' Only the exact value "True" sends the SMS. It runs inside the open transaction,
                ' and because Send_Cancellation_SMS swallows its own errors, a failed SMS never
                ' rolls back the cancellation.
                If ConfigurationManager.AppSettings.Get("Appointment Cancellation Send SMS") = "True" Then
                    Send_Cancellation_SMS()
                End If

                ' Clear_APT_Loader runs before Commit, so an exception from it rolls the
                ' cancellation back.
                Clear_APT_Loader()
                transaction.Commit()
            Catch ex As Exception
                If Not transaction Is Nothing Then
                    transaction.Rollback()
                End If
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                Transaction_Failed = "1"
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            Finally
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
            ' Reloading the grid, clearing the reason, showing the message and closing happen only
            ' after a commit. On failure the form stays open and the reason is kept.
            If Transaction_Failed = "0" Then
                Frm_Appointment_Load.Load_Grid()
                CB_Cancellation_Reason.Text = ""
                MsgBox("Appointment Successfully Cancelled")
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Joins the Mobile values from email_library into one comma-separated list and sends one bulk
    ''' SMS describing the cancellation. Every error is swallowed, so the caller never sees a
    ''' failure.
    ''' </summary>
    Sub Send_Cancellation_SMS()
        Try
            sql = "Select Mobile from email_library"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            ' When called from B_Confirm_Cancellation_Click, con is already open with a pending
            ' transaction, so each command here must carry that transaction. Called with con
            ' closed, the method opens and closes con around each query itself.
            Dim Opened_Here As Boolean = con.State <> ConnectionState.Open
            If Opened_Here Then
                con.Open()
            Else
                cmd.Transaction = transaction
            End If
            cmd.CommandTimeout = 360
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            If Opened_Here Then
                con.Close()
            End If
            DG_TEMP.DataSource = dt
            ' Row 0 starts the list, and the loop appends rows from index 1 until i reaches
            ' RowCount - 1; with RowCount 4, rows 0, 1 and 2 are joined. If an index runs past the
            ' grid, the inner Catch keeps the list built so far.
            Dim i As Integer = 1
            Mobile = DG_TEMP.Item(0, 0).Value.ToString
            Try
                If Mobile <> "" Then
                    Do
                        Mobile = Mobile & "," & CStr(DG_TEMP.Item(0, i).Value.ToString)
                        i = i + 1
                    Loop Until i = DG_TEMP.RowCount - 1
                End If

            Catch ex As Exception

            End Try

            ' An empty first number means nothing is sent. With no rows at all, Item(0, 0) has
            ' already thrown into the outer Catch.
            If Mobile <> "" Then
                Dim Today_Date = Frm_Main.T_Operation_Day.Text
                Dim message1 As String
                ' The message carries three CRLF-separated lines: the appointment start text, the
                ' client name and the chosen reason.
                message1 = "Appt Date: " & T_From_Date.Text & vbCrLf & "Client:" & T_Client_Name.Text & vbCrLf & "Cancellation Reason:" & CB_Cancellation_Reason.Text

                ' The next bulk id is max(Bulk_ID) + 1, so 41 becomes 42. An empty table returns
                ' DBNull, whose text is empty, so the id starts at 1.
                sql = " select max(Bulk_ID) from Bulk_SMS_Details "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dt1 As New DataTable()
                If Opened_Here Then
                    con.Open()
                Else
                    cmd.Transaction = transaction
                End If
                cmd.CommandTimeout = 360
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
                If Opened_Here Then
                    con.Close()
                End If
                DG_TEMP.DataSource = dt1
                Dim Current_Bulk_ID = DG_TEMP.Item(0, 0).Value.ToString
                If Current_Bulk_ID = "" Then
                    Current_Bulk_ID = "1"
                Else : Current_Bulk_ID = CInt(Current_Bulk_ID) + 1
                End If
                Dim Sender_ID = ConfigurationManager.AppSettings.Get("Sender_ID")
                Dim response1 = Cls_Send_SMS_Broadnet.FnSendSMSType3(Current_Bulk_ID, Mobile, message1, Sender_ID)

            End If


        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same Backspace-only filter, so a cancellation reason can only be picked from the list.
    ''' </summary>
    Private Sub CB_Cancellation_Reason_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Cancellation_Reason.KeyPress
        If Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same Backspace-only filter for CB_Locker.
    ''' </summary>
    Private Sub CB_Locker_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Asc(e.KeyChar) <> 8 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub


End Class
