Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Appointment_Set
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Frm_Appointment_Load sets Col_ID, Appointment_Date, Appointment_Time_Range, Time_Range,
    ''' Entry_Date_Time, Therapist_ID and either A_ID (a booked slot), Source_Receiver "Move" with
    ''' Source_A_ID/Source_Col_ID (a move into an empty slot), or an empty A_ID (a new booking).
    ''' </summary>
    Private Sub Frm_Appointment_Set_Load(sender As Object, e As EventArgs) Handles Me.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        con2 = New SqlConnection
        con2.ConnectionString = Frm_Main.Connection_String_Cloud
        save = 0
        new_flag = 0
        Update_APT = 0
        Skip_Value = "0"
        No_Internet = "0"
        source = ""

        sql = "select Description from Setup_Description where delete_flag='0' order by Description"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dts As New DataTable
        con.Open()
        adp.Fill(dts)
        con.Close()
        CB_Services.Items.Clear()
        For Each r As DataRow In dts.Rows
            CB_Services.Items.Add(r.Item(0).ToString)
        Next

        sql = "select Room from Setup_Rooms where delete_flag='0' order by Room"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dtr As New DataTable
        con.Open()
        adp.Fill(dtr)
        con.Close()
        CB_Room.Items.Clear()
        For Each r As DataRow In dtr.Rows
            CB_Room.Items.Add(r.Item(0).ToString)
        Next

        If Source_Receiver = "Move" Then
            Load_Appointment(Source_A_ID)
            T_From_Date.Text = Entry_Date_Time
            Load_Grid_Source_A_ID()
            B_Confirm_Move.Visible = True
            B_Save.Visible = False
            B_Update.Visible = False
            B_Delete.Visible = False
            B_Move_To_Orders.Visible = False
        ElseIf A_ID <> "" And A_ID <> "0" Then
            Load_Appointment(A_ID)
            Load_Grid()
            B_Confirm_Move.Visible = False
            B_Save.Visible = False
            B_Update.Visible = True
            B_Delete.Visible = True
            B_Move_To_Orders.Visible = True
        Else
            New_Appointment_ID()
            T_From_Date.Text = Entry_Date_Time
            B_Confirm_Move.Visible = False
            B_Save.Visible = True
            B_Update.Visible = False
            B_Delete.Visible = False
            B_Move_To_Orders.Visible = True
        End If
        Frm_Display_Screen_Appointment.Show()
    End Sub

    ''' <summary>
    ''' Reserves the next A_ID with a placeholder row (Delete_Flag '1') so services can be added
    ''' before the appointment is saved.
    ''' </summary>
    Private Sub New_Appointment_ID()
        Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            transaction = con.BeginTransaction
            Transaction_Failed = "0"
            sql = " select Max(A_id) from Appointment "
            cmd = New SqlCommand(sql, con)
            cmd.Transaction = transaction
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            adp.Fill(dt)
            If dt.Rows(0).Item(0).ToString = "" Then
                A_ID = "1"
            Else
                A_ID = CInt(dt.Rows(0).Item(0).ToString) + 1
            End If
            sql = " Insert into Appointment (A_ID,Delete_Flag) values (@A_ID,'1')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@A_ID", A_ID)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            transaction.Commit()
            new_flag = 1
        Catch ex As Exception
            If transaction IsNot Nothing Then transaction.Rollback()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the stored appointment ID_To_Load: client, room, remarks, attribute flags, payment and
    ''' its slot.
    ''' </summary>
    Private Sub Load_Appointment(ID_To_Load As String)
        sql = "select A.C_ID,A.Name,A.Room_ID,A.Room,A.Remarks,A.General1,A.General2,A.General3,A.Requested_Therapist,A.Complimentary," &
              "A.Checked_Out,A.Checked_In,A.Confirmed,A.Col_ID,A.App_Time_Range,A.Time_Range,A.Entry_Date,A.last_modified,A.Modified_By," &
              "A.Cash,A.Visa,A.Discount,A.Therapist_Id,C.Mobile,C.Remarks as Client_Remarks,C.Fidelity_Discount,C.Code " &
              "from Appointment A left join Clients C on C.ID=A.C_ID where A.A_ID=@A_ID and A.delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@A_ID", If(ID_To_Load, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        If dt.Rows.Count = 0 Then Exit Sub
        Dim r As DataRow = dt.Rows(0)
        C_ID = r.Item("C_ID").ToString
        T_Client_Name.Text = r.Item("Name").ToString
        Mobile = r.Item("Mobile").ToString
        T_Client_Remarks.Text = r.Item("Client_Remarks").ToString
        Client_Discount = r.Item("Fidelity_Discount").ToString
        Client_Code = r.Item("Code").ToString
        CB_Room.Text = r.Item("Room").ToString
        Room_ID = r.Item("Room_ID").ToString
        T_Remarks.Text = r.Item("Remarks").ToString
        If Source_Receiver <> "Move" Then
            Col_ID = r.Item("Col_ID").ToString
            New_Col_ID = Col_ID
            Appointment_Time_Range = r.Item("App_Time_Range").ToString
            Time_Range = r.Item("Time_Range").ToString
            If r.Item("Therapist_Id").ToString <> "" Then Therapist_ID = r.Item("Therapist_Id").ToString
            T_From_Date.Text = CStr(CDate(Appointment_Date).Date.Add(CDate(Time_Range).TimeOfDay))
        End If
        ' DG_Details has no service rows yet, so checking CB_CheckOut here does not start a
        ' checkout.
        CB_Confirmed.Checked = r.Item("Confirmed").ToString = "Yes"
        CB_CheckIn.Checked = r.Item("Checked_In").ToString = "Yes"
        CB_CheckOut.Checked = r.Item("Checked_Out").ToString = "Yes"
        CB_Complimentary.Checked = r.Item("Complimentary").ToString = "Yes"
        CB_Requested_Therapist.Checked = r.Item("Requested_Therapist").ToString = "Yes"
        CB_Packages.Checked = r.Item("General1").ToString = "Yes"
        CB_General2.Checked = r.Item("General2").ToString = "Yes"
        CB_General3.Checked = r.Item("General3").ToString = "Yes"
        RB_Visa.Checked = r.Item("Visa").ToString = "Yes"
        RB_Cash_Main.Checked = r.Item("Cash").ToString = "Cash USD"
        RB_CASH_Secondary.Checked = r.Item("Cash").ToString = "Cash LBP"
        CB_Discount.Checked = r.Item("Discount").ToString = "Yes"
        L_Create_Date.Text = "Create Date:" & r.Item("Entry_Date").ToString
        L_Last_Modified.Text = "Last Modified:" & r.Item("last_modified").ToString
        L_Modified_By.Text = "Modified By:" & r.Item("Modified_By").ToString
        L_Create_Date.Visible = True
        L_Last_Modified.Visible = True
        L_Modified_By.Visible = True
        Check_Attribute_Flags()
        Load_Last_Services()
    End Sub

    ''' <summary>
    ''' End time is start plus the duration; Units counts the booking units (5 or 15 minutes)
    ''' the duration covers.
    ''' </summary>
    Public Sub Cal_Time()
        If IsDate(T_From_Date.Text) And IsNumeric(T_Duration.Text) Then
            T_TO_DATE.Text = CDate(T_From_Date.Text).AddMinutes(CDbl(T_Duration.Text))
            If ConfigurationManager.AppSettings.Get("Appointment Units") = "5" Then
                Units = Math.Ceiling(CDbl(T_Duration.Text) / 5)
            Else
                Units = Math.Ceiling(CDbl(T_Duration.Text) / 15)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Lists the client's five latest services.
    ''' </summary>
    Public Sub Load_Last_Services()
        If C_ID = "" Then
            Exit Sub
        End If
        If con Is Nothing Then
            con = New SqlConnection
            con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        End If
        sql = " select top 5 ad.App_Date as [Date],sd.Description as [Service],ST.Therapist,SR.Room 
        FROM Appointment_Details Ad, Setup_Description SD , Setup_Therapists ST, Setup_Rooms SR 
            where  sd.id=ad.Service_id and AD.C_ID=@C_ID and St.ID=AD.Therapist_ID and Sr.ID=Ad.Room_ID
            and ad.delete_flag='0' order by ad.id desc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.Fill(dt)
        con.Close()
        DG_Last_Services.DataSource = dt
        L_Last_Service.Visible = True
    End Sub

    ''' <summary>
    ''' With the loyalty feature on and a swiped card, reads the client's latest session count on
    ''' the cloud database and offers the free service once it reaches the counter setting.
    ''' </summary>
    Public Sub Load_Client_Loyalty_Eligibility()
        Try
            If ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Feature") = "True" And Magnetic_Card_Swipe = "1" Then
                con2 = New SqlConnection
                con2.ConnectionString = Frm_Main.Connection_String_Cloud
                sql = " Select Top 1 Count_Sessions,Entry_Date from Appointment_Loyalty_Details 
            Where Client_Code= @Client_Code  order by ID desc "
                cmd2 = New SqlCommand(sql, con2)
                cmd2.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = If(Client_Code, String.Empty)
                adp2 = New SqlDataAdapter(cmd2)
                Dim dt As New DataTable
                con2.Open()
                adp2.Fill(dt)
                con2.Close()
                No_Internet = "0"
                If dt.Rows.Count > 0 Then
                    Total_Sessions = dt.Rows(0).Item(0)
                    Last_Session_Date = dt.Rows(0).Item(1).ToString
                    If Total_Sessions >= CInt(ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Counter")) And CDate(Last_Session_Date) < Today Then
                        B_Add_Free_Service.Visible = True
                        B_Add_Free_Service.Enabled = True
                        L_Free_Session.Text = "Client Is Eligible for a Free Session"
                        L_Free_Session.Visible = True
                    Else
                        B_Add_Free_Service.Visible = False
                        L_Free_Session.Text = "Total Session Count: " & Total_Sessions
                        L_Free_Session.Visible = True
                    End If
                Else
                    Total_Sessions = 0
                    Last_Session_Date = ""
                    B_Add_Free_Service.Visible = False
                    L_Free_Session.Text = "Total Session Count: 0"
                    L_Free_Session.Visible = True
                End If
            End If
        Catch
            If con2.State = ConnectionState.Open Then con2.Close()
            Cls_Other_Functions.LocalizedMsgBox("You are facing internet issue; the cloud connection was not successful")
            No_Internet = "1"
        End Try
    End Sub

    ''' <summary>
    ''' Adds the loyalty free service to the appointment and restarts the client's count at 0.
    ''' </summary>
    Private Sub B_Add_Free_Service_Click(sender As Object, e As EventArgs) Handles B_Add_Free_Service.Click
        Service_ID = ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Free_Service_ID")
        Add_Appointment_Details()
        If Transaction_Failed = "0" Then
            Try
                If con2.State = ConnectionState.Open Then con2.Close()
                con2.Open()
                sql = " Insert into  Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions)
                        values (@Tenant,@Employee,@Client,@Client_Code,@Entry_Date,@Count_Sessions)"
                cmd2 = New SqlCommand(sql, con2)
                cmd2.Parameters.Add("@Tenant", SqlDbType.NVarChar).Value = ConfigurationManager.AppSettings.Get("Tenant")
                cmd2.Parameters.Add("@Employee", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
                cmd2.Parameters.Add("@Client", SqlDbType.NVarChar).Value = T_Client_Name.Text
                cmd2.Parameters.Add("@Client_Code", SqlDbType.NVarChar).Value = If(Client_Code, "")
                cmd2.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = CStr(Now())
                ' 0 restarts the count after the free session.
                cmd2.Parameters.Add("@Count_Sessions", SqlDbType.NVarChar).Value = "0"
                cmd2.ExecuteNonQuery()
                con2.Close()
                Magnetic_Card_Swipe = "0"
                B_Add_Free_Service.Enabled = False
                L_Free_Session.Text = "Total Session Count: 0"
            Catch ex As Exception
                If con2.State = ConnectionState.Open Then con2.Close()
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            End Try
        End If
    End Sub

    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        Frm_LookUp.T_Receiver.Text = "APT"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' Same client search, with the cursor in the code box for the loyalty card swipe.
    ''' </summary>
    Private Sub B_Search_Loyalty_Click(sender As Object, e As EventArgs) Handles B_Search_Loyalty.Click
        Frm_LookUp.T_Receiver.Text = "APT"
        Frm_LookUp.Show()
        Frm_LookUp.T_Code.Focus()
    End Sub

    Private Sub RB_CASH_Secondary_CheckedChanged(sender As Object, e As EventArgs) Handles RB_CASH_Secondary.CheckedChanged
        Check_Payment_Flags()
    End Sub

    ''' <summary>
    ''' Cash holds the cash currency as the sales form names it ("Cash USD"/"Cash LBP"), Visa and
    ''' Discount hold "Yes"/"No".
    ''' </summary>
    Private Sub Check_Payment_Flags()
        If RB_Cash_Main.Checked Then
            Cash = "Cash USD"
        ElseIf RB_CASH_Secondary.Checked Then
            Cash = "Cash LBP"
        Else
            Cash = ""
        End If
        If RB_Visa.Checked Then Visa = "Yes" Else Visa = "No"
        If CB_Discount.Checked Then Discount = "Yes" Else Discount = "No"
    End Sub

    ''' <summary>
    ''' False (with a message) when the room already holds as many overlapping appointments that
    ''' day as Setup_Rooms.Reservations allows.
    ''' </summary>
    Private Function Room_Available() As Boolean
        sql = "select count(ID) from Appointment where Room_ID=@Room_ID and App_Date=@App_Date and delete_flag='0' and A_ID<>@A_ID " &
              " and App_Time_Range < @End_Range and App_Time_Range + Units > @Start_Range"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Room_ID", If(Room_ID, ""))
        cmd.Parameters.AddWithValue("@App_Date", If(Appointment_Date, ""))
        cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
        cmd.Parameters.AddWithValue("@Start_Range", CInt(Appointment_Time_Range))
        cmd.Parameters.AddWithValue("@End_Range", CInt(Appointment_Time_Range) + CInt(Units))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        If con.State = ConnectionState.Open Then con.Close()
        con.Open()
        adp.Fill(dt)
        con.Close()
        If Val(Room_Allowed_Reservations) <= CInt(dt.Rows(0).Item(0)) Then
            MsgBox("Room is fully booked at this time")
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes the appointment's fields on its row (the placeholder reserved for A_ID) and marks
    ''' its slots in the loader. Called with sender Nothing by check-in and move, which carry on
    ''' after it; a click closes the form once saved.
    ''' </summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs) Handles B_Save.Click
        Skip_Value = "0"
        If C_ID = "" Then
            MsgBox("Client Selection is mandatory")
            Skip_Value = "1"
            Exit Sub
        ElseIf CB_Room.Text = "" Then
            MsgBox("Room Selection is mandatory")
            Skip_Value = "1"
            Exit Sub
        ElseIf DG_Details.RowCount = 1 Then
            MsgBox("Services are mandatory")
            Skip_Value = "1"
            Exit Sub
        End If
        If Not Room_Available() Then
            Skip_Value = "1"
            Exit Sub
        End If
        Save_Appointment_Row(True)
        If Transaction_Failed = "0" Then Fill_Loader()
        If Transaction_Failed = "0" Then
            save = 1
            new_flag = 0
            B_Save.Visible = False
            B_Update.Visible = True
            B_Delete.Visible = True
            Refresh_Loader()
            If sender IsNot Nothing Then Close()
        Else
            Skip_Value = "1"
        End If
    End Sub

    ''' <summary>
    ''' Frees the appointment's slots, writes its changed fields and marks the slots again for the
    ''' current duration. The services stay.
    ''' </summary>
    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Skip_Value = "0"
        If C_ID = "" Then
            MsgBox("Client Selection is mandatory")
            Skip_Value = "1"
            Exit Sub
        ElseIf CB_Room.Text = "" Then
            MsgBox("Room Selection is mandatory")
            Skip_Value = "1"
            Exit Sub
        End If
        If Not Room_Available() Then
            Skip_Value = "1"
            Exit Sub
        End If
        Update_APT = 1
        Save_Appointment_Row(False)
        Update_APT = 0
        If Transaction_Failed = "0" Then Fill_Loader()
        If Transaction_Failed = "0" Then
            save = 1
            Refresh_Loader()
            If sender IsNot Nothing Then Close()
        Else
            Skip_Value = "1"
        End If
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Appointment ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !") <> vbYes Then
            Exit Sub
        End If
        Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            transaction = con.BeginTransaction
            Transaction_Failed = "0"
            sql = " update Appointment set delete_flag='1',delete_user=@delete_user,delete_date =@delete_date  where A_ID= @A_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@delete_user", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@delete_date", CStr(Now))
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            cmd.ExecuteNonQuery()
            ' Frees the slots and soft-deletes the services.
            Clear_APT_Loader()
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then transaction.Rollback()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        If Transaction_Failed = "0" Then
            save = 1
            Refresh_Loader()
            Close()
        End If
    End Sub

    ''' <summary>
    ''' Updates the Appointment row of A_ID inside one transaction. New_Row also stamps the create
    ''' date and un-deletes the placeholder; otherwise the old slots are freed first.
    ''' </summary>
    Private Sub Save_Appointment_Row(New_Row As Boolean)
        Check_Attribute_Flags()
        Evaluate_Color()
        Check_Payment_Flags()
        Try
            transaction = Nothing
            If con.State = ConnectionState.Open Then con.Close()
            con.Open()
            transaction = con.BeginTransaction
            Transaction_Failed = "0"
            If Not New_Row Then Clear_APT_Loader()
            sql = "Update Appointment set CheckOut_Date=@CheckOut_Date, App_Time_Range=@App_Time_Range, Time_Range=@Time_Range, App_Date=@App_Date," &
                  " C_ID=@C_ID, Col_ID=@Col_ID, Name=@Name, Room_ID=@Room_ID, Room=@Room, Remarks=@Remarks, General1=@General1, General2=@General2," &
                  " General3=@General3, Requested_Therapist=@Requested_Therapist, Complimentary=@Complimentary, Checked_Out=@Checked_Out," &
                  " Checked_In=@Checked_In, Confirmed=@Confirmed, Units=@Units, delete_flag='0', last_modified=@last_modified," &
                  " Modified_By=@Modified_By, Therapist_Id=@Therapist_Id, Cash=@Cash, Visa=@Visa, Discount=@Discount where A_ID=@A_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@CheckOut_Date", T_TO_DATE.Text)
            cmd.Parameters.AddWithValue("@App_Time_Range", If(Appointment_Time_Range, ""))
            cmd.Parameters.AddWithValue("@Time_Range", If(Time_Range, ""))
            cmd.Parameters.AddWithValue("@App_Date", If(Appointment_Date, ""))
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@Col_ID", If(Col_ID, ""))
            cmd.Parameters.AddWithValue("@Name", Without_Check_In_Time(T_Client_Name.Text))
            cmd.Parameters.AddWithValue("@Room_ID", If(Room_ID, ""))
            cmd.Parameters.AddWithValue("@Room", Without_Check_In_Time(CB_Room.Text))
            cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
            cmd.Parameters.AddWithValue("@General1", Packages)
            cmd.Parameters.AddWithValue("@General2", General2)
            cmd.Parameters.AddWithValue("@General3", General3)
            cmd.Parameters.AddWithValue("@Requested_Therapist", Requested_Therapist)
            cmd.Parameters.AddWithValue("@Complimentary", Complimentary)
            cmd.Parameters.AddWithValue("@Checked_Out", Checked_Out)
            cmd.Parameters.AddWithValue("@Checked_In", Checked_In)
            cmd.Parameters.AddWithValue("@Confirmed", Confirmed)
            cmd.Parameters.AddWithValue("@Units", If(Units, "0"))
            cmd.Parameters.AddWithValue("@last_modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Therapist_Id", If(Therapist_ID, ""))
            cmd.Parameters.AddWithValue("@Cash", Cash)
            cmd.Parameters.AddWithValue("@Visa", Visa)
            cmd.Parameters.AddWithValue("@Discount", Discount)
            cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
            cmd.Transaction = transaction
            cmd.CommandTimeout = 360
            cmd.ExecuteNonQuery()
            If New_Row Then
                sql = "Update Appointment set Entry_Date=@Entry_Date where A_ID=@A_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            ' Check-in from the CHECK IN button stamps the check-in time.
            If source = "Move Services" Then
                sql = "Update Appointment set CheckIn_Date=@CheckIn_Date where A_ID=@A_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@CheckIn_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then transaction.Rollback()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' CHECK IN appends " - hh:mm tt" to the client and room boxes for the sales order; the
    ''' appointment keeps the names without it.
    ''' </summary>
    Private Function Without_Check_In_Time(Text As String) As String
        If source = "Move Services" And Text.LastIndexOf(" - ") > 0 Then Return Text.Substring(0, Text.LastIndexOf(" - "))
        Return Text
    End Function

    ''' <summary>
    ''' The loader label shows the first service when there is one.
    ''' </summary>
    Private Sub Fill_Loader()
        If DG_Details.RowCount > 1 Then
            Fill_Appointment_Loader()
        Else
            Fill_Appointment_Loader_No_Time()
        End If
    End Sub

    Private Sub Refresh_Loader()
        Frm_Appointment_Load.ThisRow = ThisRow
        Frm_Appointment_Load.ThisCol = ThisCol
        Frm_Appointment_Load.new_load = "0"
        Frm_Appointment_Load.Load_Grid()
    End Sub

End Class
