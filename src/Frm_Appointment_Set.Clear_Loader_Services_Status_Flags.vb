' Handles the appointment form's data work: adding and soft-deleting service lines for an
' appointment, clearing its slot in the loader table, and summing the listed service durations
' into an end time and a unit count. All methods share the form-level fields sql, cmd, adp, con,
' transaction and the string flag Transaction_Failed. Each write method sets Transaction_Failed to
' "0" or "1", and the next step reads it, so B_Add_Click acts on what Add_Appointment_Details
' reports. Clear_APT_Loader does not open or commit anything, so its caller must already hold an
' open con and an active transaction. The checkbox handlers turn the form's ticks into the
' "Yes"/"No" flags that Evaluate_Color reads.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties one numbered slot (Doc, ID, Color, A_ID columns 1 to 20) in appointment_loader for
    ''' this appointment and date. Unless Update_APT is 1, it also soft-deletes all of the
    ''' appointment's detail rows. Both commands join the caller's transaction, so a later rollback
    ''' undoes both.
    ''' </summary>
    Public Sub Clear_APT_Loader()
        ' For a move, the slot to clear is the one the appointment is leaving, which is held in
        ' Source_Col_ID.
        If Source_Receiver = "Move" Then Col_ID = Source_Col_ID
        ' The slot number picks the column set. For example, Col_ID "3" blanks Doc3, ID3, Color3
        ' and A_ID3 only where A_ID3 equals this A_ID on this Entry_Date.
        If Col_ID = "1" Then 'Re-loading the Boxes
            sql = "Update appointment_loader set Doc1 ='', ID1='0' ,Color1 ='',A_ID1='0'  where A_ID1=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "2" Then
            sql = "Update appointment_loader set Doc2 ='', ID2='0' ,Color2 ='',A_ID2='0'  where A_ID2=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "3" Then
            sql = "Update appointment_loader set Doc3 ='', ID3='0' ,Color3 ='',A_ID3='0'  where A_ID3=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "4" Then
            sql = "Update appointment_loader set Doc4 ='', ID4='0' ,Color4 ='',A_ID4='0'  where A_ID4=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "5" Then
            sql = "Update appointment_loader set Doc5 ='', ID5='0' ,Color5 ='',A_ID5='0'  where A_ID5=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "6" Then
            sql = "Update appointment_loader set Doc6 ='', ID6='0' ,Color6 ='',A_ID6='0'  where A_ID6=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "7" Then
            sql = "Update appointment_loader set Doc7 ='', ID7='0' ,Color7 ='',A_ID7='0'  where A_ID7=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "8" Then
            sql = "Update appointment_loader set Doc8 ='', ID8='0' ,Color8 ='',A_ID8='0'  where A_ID8=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "9" Then
            sql = "Update appointment_loader set Doc9 ='', ID9='0' ,Color9 ='',A_ID9='0'  where A_ID9=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "10" Then
            sql = "Update appointment_loader set Doc10 ='', ID10='0' ,Color10 ='',A_ID10='0'  where A_ID10=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "11" Then
            sql = "Update appointment_loader set Doc11 ='', ID11='0' ,Color11 ='',A_ID11='0'  where A_ID11=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "12" Then
            sql = "Update appointment_loader set Doc12 ='', ID12='0' ,Color12 ='',A_ID12='0'  where A_ID12=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "13" Then
            sql = "Update appointment_loader set Doc13 ='', ID13='0' ,Color13 ='',A_ID13='0'  where A_ID13=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "14" Then
            sql = "Update appointment_loader set Doc14 ='', ID14='0' ,Color14 ='',A_ID14='0'  where A_ID14=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "15" Then
            sql = "Update appointment_loader set Doc15 ='', ID15='0' ,Color15 ='',A_ID15='0'  where A_ID15=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "16" Then
            sql = "Update appointment_loader set Doc16 ='', ID16='0' ,Color16 ='',A_ID16='0'  where A_ID16=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "17" Then
            sql = "Update appointment_loader set Doc17 ='', ID17='0' ,Color17 ='',A_ID17='0'  where A_ID17=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "18" Then
            sql = "Update appointment_loader set Doc18 ='', ID18='0' ,Color18 ='',A_ID18='0'  where A_ID18=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "19" Then
            sql = "Update appointment_loader set Doc19 ='', ID19='0' ,Color19 ='',A_ID19='0'  where A_ID19=@A_ID and Entry_Date =@Entry_Date "
        ElseIf Col_ID = "20" Then
            sql = "Update appointment_loader set Doc20 ='', ID20='0' ,Color20 ='',A_ID20='0'  where A_ID20=@A_ID and Entry_Date =@Entry_Date "
        End If
        cmd = New SqlCommand(sql, con)
        ' A Nothing A_ID or date is sent as an empty string rather than a null parameter.
        cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = If(A_ID, "")
        cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = If(Appointment_Date, "")
        cmd.Transaction = transaction
        cmd.CommandTimeout = 360
        cmd.ExecuteNonQuery()

        ' When the appointment is being updated rather than removed, its detail lines are kept.
        ' Otherwise all of its lines get delete_Flag '1' with a stamp of the current time and
        ' user.
        If Not Update_APT = 1 Then
            sql = "update appointment_details set delete_Flag='1', Delete_Date=@Delete_Date,Delete_User=@Delete_User where A_ID =@A_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Delete_Date", SqlDbType.NVarChar).Value = CStr(Now)
            cmd.Parameters.Add("@Delete_User", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = If(A_ID, "")
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            cmd.ExecuteNonQuery()
        End If
        ' Once the clear has gone through, Col_ID moves to the target slot, so later code works on
        ' the new column.
        If Transaction_Failed = "0" Then Col_ID = New_Col_ID
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Close()
    End Sub

    Private Sub T_Duration_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Duration.KeyPress
        ' Swallowing every key makes the duration change only through the list or code, so
        ' Cal_Time never sees typed text.
        e.Handled = True ' To disable manual entery
    End Sub

    Private Sub T_Duration_SelectedIndexChanged(sender As Object, e As EventArgs) Handles T_Duration.SelectedIndexChanged
        Cal_Time()

    End Sub

    Private Sub T_From_Date_TextChanged(sender As Object, e As EventArgs) Handles T_From_Date.TextChanged

        Cal_Time()

    End Sub
    ''' <summary>
    ''' Inserts one service line for the current appointment in its own transaction on con. The line
    ''' starts with delete_flag '0', so Load_Grid will show it.
    ''' </summary>
    Public Sub Add_Appointment_Details()
        Try
            ' The shared transaction field is reset, and any open state on con is closed first, so
            ' BeginTransaction always starts on a freshly opened connection.
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            transaction = con.BeginTransaction
            Transaction_Failed = "0"
            sql = " Insert into Appointment_Details (A_ID,App_Date,Service_Id,Room_ID,Therapist_ID,C_id,delete_flag)  values (@A_ID,@App_Date,@Service_Id,@Room_ID,@Therapist_ID,@C_ID,'0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = If(A_ID, "")
            cmd.Parameters.Add("@App_Date", SqlDbType.NVarChar).Value = If(Appointment_Date, "")
            cmd.Parameters.Add("@Service_Id", SqlDbType.NVarChar).Value = If(Service_ID, "")
            cmd.Parameters.Add("@Room_ID", SqlDbType.NVarChar).Value = If(Room_ID, "")
            cmd.Parameters.Add("@Therapist_ID", SqlDbType.NVarChar).Value = If(Therapist_ID, "")
            cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = If(C_ID, "")
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            cmd.ExecuteNonQuery()

            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        ' The grid is reloaded only on success, which also recomputes the duration, end time and
        ' units.
        If Transaction_Failed = "0" Then Load_Grid()
    End Sub

    ''' <summary>
    ''' Lists the appointment's live service lines and derives the total duration, end time and
    ''' booking units from them.
    ''' </summary>
    Sub Load_Grid()
        sql = " select ad.ID,sd.Description as [Service],sd.PRICE ,sd.Duration,sd.id FROM Appointment_Details Ad, 
            Setup_Description SD  where  sd.id=ad.Service_id and Ad.A_ID =@A_ID and ad.delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = If(A_ID, "")
        adp = New SqlDataAdapter(cmd)
        Dim tbl As New DataTable()
        con.Open()
        cmd.CommandTimeout = 360
        ' The select also runs once here before Fill runs it again to load the table.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(tbl)
        con.Close()
        DG_Details.DataSource = tbl
        ' The grid's column indexes run one past the select list. The code treats index 1 as the
        ' detail ID, 4 as Duration and 5 as the service id, and it hides 1 and 5.
        DG_Details.Columns(1).Visible = False
        DG_Details.Columns(5).Visible = False
        T_Duration.Text = "0"
        Try
            Dim I As Int16 = 0
            Do
                T_Duration.Text = CInt(T_Duration.Text) + CInt(DG_Details.Item(4, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Details.Rows.Count - 1
        Catch
            con.Close()

        End Try
        ' The end time is the start plus the total minutes, for example 10:00 plus 90 minutes
        ' gives 11:30.
        T_TO_DATE.Text = CDate(T_From_Date.Text).AddMinutes(CDbl(T_Duration.Text))

        ' Units are rounded up to whole blocks of 5 or 15 minutes, depending on the setting. For
        ' example, 50 minutes gives 10 units at 5 minutes or Ceiling(3.33) = 4 units at 15
        ' minutes.
        If ConfigurationManager.AppSettings.Get("Appointment Units") = "5" Then
            Units = Math.Ceiling(T_Duration.Text / 5)

        Else
            Units = Math.Ceiling(T_Duration.Text / 15)
        End If

    End Sub
    ''' <summary>
    ''' Works the same as Load_Grid but lists the lines of Source_A_ID, the appointment a move
    ''' starts from, so the duration and units reflect that appointment.
    ''' </summary>
    Sub Load_Grid_Source_A_ID()
        sql = " select ad.ID,sd.Description as [Service],sd.PRICE ,sd.Duration ,sd.id FROM Appointment_Details Ad, Setup_Description SD  where  sd.id=ad.Service_id and ad.A_ID =@A_ID and ad.delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = If(Source_A_ID, "")
        adp = New SqlDataAdapter(cmd)
        Dim tbl As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        cmd.CommandTimeout = 360
        adp.Fill(tbl)
        con.Close()

        DG_Details.DataSource = tbl
        DG_Details.Columns(1).Visible = False
        DG_Details.Columns(5).Visible = False
        T_Duration.Text = "0"
        Try
            Dim I As Int16 = 0
            Do
                T_Duration.Text = CInt(T_Duration.Text) + CInt(DG_Details.Item(4, I).Value.ToString)
                I = I + 1
            Loop Until I = DG_Details.Rows.Count - 1
        Catch
            con.Close()

        End Try
        T_TO_DATE.Text = CDate(T_From_Date.Text).AddMinutes(CDbl(T_Duration.Text))
        If ConfigurationManager.AppSettings.Get("Appointment Units") = "5" Then
            Units = Math.Ceiling(T_Duration.Text / 5)

        Else
            Units = Math.Ceiling(T_Duration.Text / 15)
        End If

    End Sub

    ''' <summary>
    ''' Soft-deletes the selected service line after a Yes/No prompt, then reloads the grid. The row
    ''' acted on is the selected row, not the clicked cell's row.
    ''' </summary>
    Private Sub DG_Details_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Details.CellContentClick
        ' The last grid row is skipped because the summing in Load_Grid also treats it as holding
        ' no service line.
        If DG_Details.SelectedRows(0).Index <> DG_Details.RowCount - 1 Then
            Try
                transaction = Nothing
                If con.State = ConnectionState.Open Then con.Close()
                con.Open()
                ' The transaction is opened before the prompt. If the user answers No, an empty
                ' transaction is committed and the grid is still reloaded.
                transaction = con.BeginTransaction
                Transaction_Failed = "0"

                If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !") = vbYes Then
                    sql = " Update Appointment_Details set Delete_Flag='1', Delete_Date =@Delete_Date, Delete_User =@Delete_User " _
                     & " where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.Add("@Delete_Date", SqlDbType.NVarChar).Value = CStr(Now())
                    cmd.Parameters.Add("@Delete_User", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                    ' Column 1 of the grid holds Appointment_Details.ID, so only that one line is
                    ' flagged.
                    cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString
                    cmd.Transaction = transaction
                    cmd.CommandTimeout = 360
                    cmd.ExecuteNonQuery()
                End If
                transaction.Commit()
            Catch ex As Exception
                If transaction IsNot Nothing Then
                    transaction.Rollback()
                End If
                If con.State = ConnectionState.Open Then con.Close()
                Transaction_Failed = "1"
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            Finally

                If con.State = ConnectionState.Open Then con.Close()

            End Try
            If Transaction_Failed = "0" Then Load_Grid()
        End If
    End Sub
    ''' <summary>
    ''' Checks that a client, a service and a room are chosen, then adds the line. Afterwards it may
    ''' record one loyalty session on the second connection, con2.
    ''' </summary>
    Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If C_ID = "" Then
            MsgBox("Client Selection is mandatory")
        ElseIf CB_Services.Text = "" Then
            MsgBox("Service Selection is mandatory")
        ElseIf CB_Room.Text = "" Then
            MsgBox("Room Selection is mandatory")

        Else
            ' Everything below depends on this insert having set Transaction_Failed to "0".
            Add_Appointment_Details()
            If Transaction_Failed = "0" Then
                ' When offline, the loyalty record cannot be written. The service choice is
                ' cleared so the next line starts empty, and the message appears only if a loyalty
                ' swipe was pending.
                If No_Internet = "1" And ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" And Magnetic_Card_Swipe = "1" Then

                    CB_Services.Text = ""
                    Service_ID = ""
                    MsgBox("Becasuse of the internet issue faced, the cloud connection was not successful")
                    Exit Sub
                End If
                If No_Internet = "1" Then
                    CB_Services.Text = ""
                    Service_ID = ""
                    Exit Sub
                End If
                ' With no earlier session known, the date is set to yesterday and the count to 0,
                ' so a first visit passes the before-today test below and is recorded as session
                ' 1.
                If Last_Session_Date = "" Then
                    Total_Sessions = "0"
                    Last_Session_Date = Today.AddDays(-1)
                End If

                ' At most one loyalty row per client per day is written. A last session dated
                ' today fails the test, and the count is not raised.
                If ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" And Magnetic_Card_Swipe = "1" And CDate(Last_Session_Date) < Today Then 'Add fm customer, if the Last Session date is less that today (only one update per day)
                    ' The count is raised before the insert and lowered again in the Catch, so a
                    ' failed write leaves it unchanged.
                    Total_Sessions += 1
                    Try
                        ' The shared transaction field is reused here for con2, which is separate
                        ' from the con used for the appointment line.
                        transaction = Nothing
                        If con2.State = ConnectionState.Open Then con2.Close()
                        con2.Open()
                        transaction = con2.BeginTransaction
                        Transaction_Failed = "0"
                        sql = " Insert into  Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions)
                        values (@Tenant,@Employee,@Client,@Client_Code,@Entry_Date,@Count_Sessions)
                                        "
                        cmd2 = New SqlCommand(sql, con2)
                        cmd2.Parameters.Add("@Tenant", SqlDbType.NVarChar).Value = ConfigurationManager.AppSettings.Get("Tenant")
                        cmd2.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                        cmd2.Parameters.Add("@Client", SqlDbType.NVarChar).Value = T_Client_Name.Text
                        cmd2.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = Client_Code
                        cmd2.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now())
                        cmd2.Parameters.Add("@Count_Sessions", SqlDbType.NVarChar).Value = CStr(Total_Sessions)
                        cmd2.Transaction = transaction
                        cmd2.CommandTimeout = 360
                        cmd2.ExecuteNonQuery()
                        transaction.Commit()
                    Catch ex As Exception
                        If transaction IsNot Nothing Then
                            transaction.Rollback()
                        End If
                        If con2.State = ConnectionState.Open Then con2.Close()
                        Transaction_Failed = "1"
                        Total_Sessions -= 1
                        Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
                    Finally
                        If con2.State = ConnectionState.Open Then con2.Close()
                    End Try
                    If Transaction_Failed = "0" Then
                        ' Resetting the swipe flag means another loyalty row needs a new card
                        ' swipe. When the loyalty branch is skipped or fails, the service
                        ' selection is left as it is.
                        Magnetic_Card_Swipe = "0"
                        CB_Services.Text = ""
                        Service_ID = ""
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies each checkbox into its matching "Yes"/"No" string flag, which Evaluate_Color reads.
    ''' </summary>
    Public Sub Check_Attribute_Flags()
        If CB_Confirmed.Checked Then Confirmed = "Yes" Else Confirmed = "No"
        If CB_CheckIn.Checked Then Checked_In = "Yes" Else Checked_In = "No"
        If CB_CheckOut.Checked Then Checked_Out = "Yes" Else Checked_Out = "No"
        If CB_Complimentary.Checked Then Complimentary = "Yes" Else Complimentary = "No"
        If CB_Requested_Therapist.Checked Then Requested_Therapist = "Yes" Else Requested_Therapist = "No"
        If CB_Packages.Checked Then Packages = "Yes" Else Packages = "No"
        If CB_General2.Checked Then General2 = "Yes" Else General2 = "No"
        If CB_General3.Checked Then General3 = "Yes" Else General3 = "No"
        ' Unticking Check-In here raises CB_CheckIn_CheckedChanged, which runs this method again.
        ' That second run sets Checked_In back to "No" after the first run had set it to "Yes".
        If CB_CheckOut.Checked Then CB_CheckIn.Checked = False 'If Check out then the check in attribute cannot be true
    End Sub
    ''' <summary>
    ''' Builds the Color label in two steps. The first match of Complimentary, Requested_Therapist
    ''' or Packages picks the category, and within it the later status tests overwrite earlier ones,
    ''' so checked-out wins over checked-in, which wins over confirmed. For example, Packages "Yes"
    ''' with Confirmed and Checked_In both "Yes" gives "Checked_In-Package". With all three statuses
    ''' "No", the label is the Reserve variant.
    ''' </summary>
    Public Sub Evaluate_Color()
        If Complimentary = "Yes" Then ' Color Priority is complimentary , requested therapist , package , Confirmed , check in , check out.
            If Confirmed = "Yes" Then Color = "Confirmed-Complimentary"
            If Checked_In = "Yes" Then Color = "Checked_In-Complimentary"
            If Checked_Out = "Yes" Then Color = "Checked_Out-Complimentary"
            If Confirmed = "No" And Checked_In = "No" And Checked_Out = "No" Then Color = "Reserve-Complimentary"
        ElseIf Requested_Therapist = "Yes" Then
            If Confirmed = "Yes" Then Color = "Confirmed-Therapist"
            If Checked_In = "Yes" Then Color = "Checked_In-Therapist"
            If Checked_Out = "Yes" Then Color = "Checked_Out-Therapist"
            If Confirmed = "No" And Checked_In = "No" And Checked_Out = "No" Then Color = "Reserve-Therapist"
        ElseIf Packages = "Yes" Then
            If Confirmed = "Yes" Then Color = "Confirmed-Package"
            If Checked_In = "Yes" Then Color = "Checked_In-Package"
            If Checked_Out = "Yes" Then Color = "Checked_Out-Package"
            If Confirmed = "No" And Checked_In = "No" And Checked_Out = "No" Then Color = "Reserve-Package"
        Else
            If Confirmed = "Yes" Then Color = "Confirmed"
            If Checked_In = "Yes" Then Color = "Checked-In"
            If Checked_Out = "Yes" Then Color = "Checked-Out"
            If Confirmed = "No" And Checked_In = "No" And Checked_Out = "No" Then Color = "Reserve"

        End If
    End Sub

    Private Sub CB_Confirmed_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Confirmed.CheckedChanged
        ' Keeps the flag strings in step with the ticks as soon as they change.
        Check_Attribute_Flags()
    End Sub

    Private Sub CB_CheckIn_CheckedChanged(sender As Object, e As EventArgs) Handles CB_CheckIn.CheckedChanged
        ' Also runs when Check_Attribute_Flags unticks Check-In because Check-Out is ticked.
        Check_Attribute_Flags()
    End Sub
End Class
