' Part D: the old appointment loader and its entry screen, the therapist schedules, reservations,
' client sessions, the loyalty counter override, scheduled tasks and customers' licence renewals.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartDTests

    ' Each test books on its own day, far ahead, so the loader rows of one test never meet another's.
    Private Shared ReadOnly FirstDay As Date = New Date(2031, 1, 1).AddDays(CInt(DateTime.Now.TimeOfDay.TotalMinutes) * 5)
    Private Shared DayCounter As Integer = 0

    Private Shared Function NewDay() As Date
        DayCounter += 1
        Return FirstDay.AddDays(DayCounter)
    End Function

#Region "Master data (setup screens of other parts) and reads"

    Private Shared Sub Exec(sql As String, ParamArray values() As Object)
        Using con As New SqlConnection(Db.ConnectionString), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function CloudQuery(sql As String, ParamArray values() As Object) As DataTable
        Using con As New SqlConnection(Forms.Frm_Main.Connection_String_Cloud), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Dim dt As New DataTable
            con.Open()
            dt.Load(cmd.ExecuteReader())
            Return dt
        End Using
    End Function

    Private Shared Sub CloudExec(sql As String, ParamArray values() As Object)
        Using con As New SqlConnection(Forms.Frm_Main.Connection_String_Cloud), cmd As New SqlCommand(sql, con)
            For i = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, values(i))
            Next
            con.Open()
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function NewTherapist(name As String) As Decimal
        Exec("insert into Setup_Therapists (Therapist,delete_flag,Show_Flag,Order_Flag) values (@p0,'0',1,1)", name)
        Return CDec(Db.Scalar("select max(ID) from Setup_Therapists where Therapist=@p0", name))
    End Function

    Private Shared Sub NewRoom(name As String, reservations As Integer)
        Exec("insert into Setup_Rooms (Room,Reservations,delete_flag) values (@p0,@p1,'0')", name, reservations)
    End Sub

    Private Shared Function NewService(name As String, duration As String, price As Decimal) As Decimal
        Exec("insert into Setup_Description (Description,Duration,Price,delete_flag) values (@p0,@p1,@p2,'0')", name, duration, price)
        Return CDec(Db.Scalar("select max(id) from Setup_Description where Description=@p0", name))
    End Function

    Private Shared Function NewClient(name As String, mobile As String, code As String) As Decimal
        Exec("insert into Clients (Name,Mobile,Code,Remarks,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag) values (@p0,@p1,@p2,'','0',0,0,'0')", name, mobile, code)
        Return CDec(Db.Scalar("select max(ID) from Clients where Name=@p0", name))
    End Function

    Private Shared Sub EnsureMain()
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
    End Sub

#End Region

#Region "Old appointment book helpers"

    ' A therapist, two rooms and two services (30 and 15 minutes), and the day's twenty loader
    ' columns set to the therapist through the old therapist schedule screen.
    Private Class Book
        Public Day As Date
        Public Therapist As String
        Public TherapistID As Decimal
        Public Room As String
        Public Room2 As String
        Public Service1 As String
        Public Service2 As String
    End Class

    Private Shared Function NewBook(roomReservations As Integer) As Book
        EnsureMain()
        Dim b As New Book With {.Day = NewDay(), .Therapist = Unique("TH"), .Room = Unique("RM"), .Room2 = Unique("RN"),
                                .Service1 = Unique("SA"), .Service2 = Unique("SB")}
        b.TherapistID = NewTherapist(b.Therapist)
        NewRoom(b.Room, roomReservations)
        NewRoom(b.Room2, roomReservations)
        NewService(b.Service1, "30", 20)
        NewService(b.Service2, "15", 10)

        Dim sched = Forms.Frm_Appointments_Therapists_Schedule_Old
        Ui.Run(Sub() sched.Show())
        Ui.Run(Sub()
                   sched.DTP_From.Value = b.Day
                   sched.DTP_To.Value = b.Day
                   For k = 1 To 20
                       CType(sched.Controls("CB_Col" & k), ComboBox).SelectedValue = b.TherapistID
                   Next
                   sched.B_Save.PerformClick()
               End Sub)
        sched.Close()

        Dim loader = Forms.Frm_Appointment_Load
        Ui.Run(Sub() loader.Show())
        Ui.Run(Sub()
                   loader.DTP_1.Value = b.Day
                   loader.B_Load.PerformClick()
               End Sub)
        Return b
    End Function

    ' Opens the entry screen on a slot of the book, as a double-click on the cell does.
    Private Shared Function OpenSlot(col As Integer, row As Integer) As POS.Frm_Appointment_Set
        Dim loader = Forms.Frm_Appointment_Load
        Dim handler = GetType(POS.Frm_Appointment_Load).GetMethod("DG_APPT_CellDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Ui.Run(Sub()
                   loader.DG_APPT.CurrentCell = loader.DG_APPT(col, row)
                   handler.Invoke(loader, New Object() {loader.DG_APPT, New DataGridViewCellEventArgs(col, row)})
               End Sub)
        Return Forms.Frm_Appointment_Set
    End Function

    ' Client picked in the program's lookup, by name or by card code.
    Private Shared Sub PickClient(appt As POS.Frm_Appointment_Set, text As String, Optional byCode As Boolean = False)
        Ui.Click(If(byCode, appt.B_Search_Loyalty, appt.B_Search))
        Ui.Run(Sub()
                   If byCode Then Forms.Frm_LookUp.T_Code.Text = text Else Forms.Frm_LookUp.T_LookUp.Text = text
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
    End Sub

    Private Shared Sub AddService(appt As POS.Frm_Appointment_Set, service As String)
        Ui.Run(Sub()
                   appt.CB_Services.SelectedItem = service
                   appt.B_Add.PerformClick()
               End Sub)
    End Sub

    ' Books client at 10:00 (row 24: 08:00 plus 24 five-minute units) in therapist column col.
    Private Shared Function BookAt(b As Book, client As String, col As Integer, row As Integer, room As String, ParamArray services() As String) As String
        Dim appt = OpenSlot(col, row)
        PickClient(appt, client)
        Ui.Run(Sub() appt.CB_Room.SelectedItem = room)
        For Each s In services
            AddService(appt, s)
        Next
        Dim aid = appt.A_ID
        Ui.Click(appt.B_Save)
        Return aid
    End Function

    Private Shared Function LoaderSlots(day As Date, k As Integer, aid As String) As DataTable
        Return Db.Query("select App_Time_Range,Doc" & k & ",Color" & k & " from appointment_loader where Entry_date=@p0 and archive='0' and A_ID" & k & "=@p1 order by id", day.Date, CDec(aid))
    End Function

#End Region

    <Fact>
    Public Sub OldBook_NewAppointment_IsSavedAndFillsItsSlots()
        Dim b = NewBook(2)
        Dim client = Unique("CL")
        NewClient(client, "71123456", "")
        Dim loader = Forms.Frm_Appointment_Load
        Assert.Equal(168, loader.DG_APPT.RowCount)
        Assert.Equal(b.Therapist, loader.DG_APPT.Columns(1).HeaderText)

        Dim appt As POS.Frm_Appointment_Set = Nothing
        Ui.Run(Sub()
                   loader.DG_APPT.CurrentCell = loader.DG_APPT(1, 24)
                   loader.Button1.PerformClick()
               End Sub)
        appt = Forms.Frm_Appointment_Set
        Assert.True(appt.Visible)
        Assert.True(appt.B_Save.Visible)
        Dim aid = appt.A_ID

        ' The mistake: saving before a client is chosen.
        Assert.Contains("Client Selection is mandatory", Ui.Click(appt.B_Save))
        Assert.Equal("1", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)

        PickClient(appt, client)
        Assert.Equal(client & "-71123456", appt.T_Client_Name.Text)
        Ui.Run(Sub() appt.CB_Room.SelectedItem = b.Room)
        AddService(appt, b.Service1)
        AddService(appt, b.Service2)
        Assert.Equal("45", appt.T_Duration.Text)
        Ui.Run(Sub() appt.CB_Confirmed.Checked = True)
        Ui.Screenshot("/tmp/partd_appointment_set.png")
        Ui.Click(appt.B_Save)
        Assert.False(appt.Visible)

        Dim row = Db.Query("select Name,Room,Units,App_Time_Range,Time_Range,Confirmed,Col_ID,Therapist_Id,delete_flag from Appointment where A_ID=@p0", CDec(aid)).Rows(0)
        Assert.Equal(client & "-71123456", row("Name"))
        Assert.Equal(b.Room, row("Room"))
        Assert.Equal(9D, CDec(row("Units")))
        Assert.Equal(25D, CDec(row("App_Time_Range")))
        Assert.Equal("10:00 AM", row("Time_Range"))
        Assert.Equal("Yes", row("Confirmed"))
        Assert.Equal("1", row("Col_ID"))
        Assert.Equal(b.TherapistID, CDec(row("Therapist_Id")))
        Assert.Equal("0", row("delete_flag").ToString.Trim)
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(aid))))

        Dim slots = LoaderSlots(b.Day, 1, aid)
        Assert.Equal(9, slots.Rows.Count)
        Assert.Equal(25D, CDec(slots.Rows(0)("App_Time_Range")))
        Assert.Equal(">>> " & client & "-71123456", slots.Rows(0)("Doc1"))
        Assert.Equal("Confirmed", slots.Rows(0)("Color1"))
        Assert.StartsWith(">>> " & client, loader.DG_APPT(1, 24).Value.ToString)
        Assert.Equal(Drawing.Color.Yellow, loader.DG_APPT(1, 24).Style.BackColor)
        Ui.Screenshot("/tmp/partd_appointment_book.png")
        loader.Close()
    End Sub

    <Fact>
    Public Sub OldBook_Appointment_IsUpdatedThenDeleted()
        Dim b = NewBook(2)
        Dim client = Unique("CU")
        NewClient(client, "70111222", "")
        Dim aid = BookAt(b, client, 1, 24, b.Room, b.Service1, b.Service2)

        ' Reopened from its slot: one service removed, marked complimentary.
        Dim appt = OpenSlot(1, 30)
        Assert.Equal(aid, appt.A_ID)
        Assert.True(appt.B_Update.Visible)
        Assert.False(appt.B_Save.Visible)
        Assert.Equal(3, appt.DG_Details.RowCount)
        Ui.Run(Sub()
                   appt.DG_Details.CurrentCell = appt.DG_Details(0, 1)
                   appt.DG_Details.Rows(1).Selected = True
                   Dim h = GetType(POS.Frm_Appointment_Set).GetMethod("DG_Details_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance)
                   h.Invoke(appt, New Object() {appt.DG_Details, New DataGridViewCellEventArgs(0, 1)})
               End Sub)
        Assert.Equal("30", appt.T_Duration.Text)
        Ui.Run(Sub() appt.CB_Complimentary.Checked = True)
        Ui.Click(appt.B_Update)

        Dim slots = LoaderSlots(b.Day, 1, aid)
        Assert.Equal(6, slots.Rows.Count)
        Assert.Equal("Reserve-Complimentary", slots.Rows(0)("Color1"))
        Assert.Equal(6D, CDec(Db.Scalar("select Units from Appointment where A_ID=@p0", CDec(aid))))
        Assert.Equal("Yes", Db.Scalar("select Complimentary from Appointment where A_ID=@p0", CDec(aid)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(aid))))

        ' Deleting it, answered No first, then Yes.
        appt = OpenSlot(1, 24)
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(appt.B_Delete)
        Assert.Equal("0", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)
        Ui.Click(appt.B_Delete)
        Assert.Equal("1", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)
        Assert.Equal(0, LoaderSlots(b.Day, 1, aid).Rows.Count)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(aid))))
        Assert.Equal("", Forms.Frm_Appointment_Load.DG_APPT(1, 24).Value.ToString)
        Forms.Frm_Appointment_Load.Close()
    End Sub

    <Fact>
    Public Sub OldBook_Appointment_MovesToAnotherTherapistColumnAndTime()
        Dim b = NewBook(2)
        Dim client = Unique("CM")
        NewClient(client, "70333444", "")
        Dim aid = BookAt(b, client, 1, 24, b.Room, b.Service1)
        Dim loader = Forms.Frm_Appointment_Load

        Dim shown = Ui.Run(Sub()
                               loader.DG_APPT.CurrentCell = loader.DG_APPT(1, 24)
                               loader.MoveToolStripMenuItem.PerformClick()
                           End Sub)
        Assert.Contains("Double-click the new time slot of the appointment", shown)
        ' Therapist column 2 (grid column 4) at 11:00.
        Dim appt = OpenSlot(4, 36)
        Assert.True(appt.B_Confirm_Move.Visible)
        Assert.Equal(client & "-70333444", appt.T_Client_Name.Text)
        Ui.Click(appt.B_Confirm_Move)
        Dim newAid = appt.A_ID
        Assert.NotEqual(aid, newAid)

        Assert.Equal("1", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)
        Assert.Equal(0, LoaderSlots(b.Day, 1, aid).Rows.Count)
        Dim slots = LoaderSlots(b.Day, 2, newAid)
        Assert.Equal(6, slots.Rows.Count)
        Assert.Equal(37D, CDec(slots.Rows(0)("App_Time_Range")))
        Dim row = Db.Query("select Col_ID,Time_Range,delete_flag from Appointment where A_ID=@p0", CDec(newAid)).Rows(0)
        Assert.Equal("2", row("Col_ID"))
        Assert.Equal("11:00 AM", row("Time_Range"))
        Assert.Equal("0", row("delete_flag").ToString.Trim)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(newAid))))
        appt.Close()
        loader.Close()
    End Sub

    <Fact>
    Public Sub OldBook_Save_RefusesAFullRoomAndMissingServices()
        Dim b = NewBook(1)
        Dim c1 = Unique("CR")
        Dim c2 = Unique("CS")
        NewClient(c1, "70555666", "")
        NewClient(c2, "70555667", "")
        BookAt(b, c1, 1, 24, b.Room, b.Service1)

        ' Second therapist column, 10:10, the same one-place room.
        Dim appt = OpenSlot(4, 26)
        Dim aid = appt.A_ID
        PickClient(appt, c2)
        Ui.Run(Sub() appt.CB_Room.SelectedItem = b.Room)
        Assert.Contains("Services are mandatory", Ui.Click(appt.B_Save))
        AddService(appt, b.Service2)
        Assert.Contains("Room is fully booked at this time", Ui.Click(appt.B_Save))
        Assert.Equal("1", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)
        Assert.Equal(0, LoaderSlots(b.Day, 2, aid).Rows.Count)

        Ui.Run(Sub() appt.CB_Room.SelectedItem = b.Room2)
        Ui.Click(appt.B_Save)
        Assert.Equal("0", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)
        Assert.Equal(3, LoaderSlots(b.Day, 2, aid).Rows.Count)
        Forms.Frm_Appointment_Load.Close()
    End Sub

    <Fact>
    Public Sub OldBook_Cancel_WithoutEverSaving_DropsTheServicesAdded()
        Dim b = NewBook(2)
        Dim client = Unique("CX")
        NewClient(client, "70777888", "")
        Dim appt = OpenSlot(1, 60)
        Dim aid = appt.A_ID
        PickClient(appt, client)
        Ui.Run(Sub() appt.CB_Room.SelectedItem = b.Room)
        AddService(appt, b.Service1)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(aid))))
        Ui.Click(appt.Button3)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(aid))))
        Assert.Equal("1", Db.Scalar("select delete_flag from Appointment where A_ID=@p0", CDec(aid)).ToString.Trim)
        Forms.Frm_Appointment_Load.Close()
    End Sub

    <Fact>
    Public Sub OldBook_SmsReminder_GoesToEveryClientBookedThatDay()
        Dim b = NewBook(2)
        Dim c1 = Unique("CA")
        Dim c2 = Unique("CB")
        NewClient(c1, "71000001", "")
        NewClient(c2, "03000002", "")
        If CInt(Db.Scalar("select count(*) from Setup_Sender_Id")) = 0 Then Exec("insert into Setup_Sender_Id (Sender_Id) values (1)")
        BookAt(b, c1, 1, 24, b.Room, b.Service1)
        BookAt(b, c2, 1, 48, b.Room, b.Service2)

        Dim shown = Ui.Click(Forms.Frm_Appointment_Load.B_Send_SMS_Reminder)
        Assert.Contains("SMS Sending in progress...Please wait until page is closed", shown)
        Dim sent = Db.Query("select Mobile_Number,SMS_Body from Bulk_SMS_Details where Mobile_Number in ('96171000001','9613000002')")
        Assert.Equal(2, sent.Rows.Count)
        Assert.Contains(sent.Rows.Cast(Of DataRow), Function(r) r("SMS_Body").ToString.StartsWith("Dear " & c1) AndAlso r("SMS_Body").ToString.Contains("10:00 AM"))
        Forms.Frm_Appointment_Load.Close()
    End Sub

    <Fact>
    Public Sub OldBook_LoyaltyCard_CountsSessionsAndGivesTheFreeService()
        Dim b = NewBook(2)
        Dim regular = Unique("LR")
        Dim due = Unique("LD")
        Dim codeRegular = Unique("K")
        Dim codeDue = Unique("Q")
        NewClient(regular, "70100100", codeRegular)
        NewClient(due, "70100200", codeDue)
        CloudExec("insert into Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions) values ('Main','ADMIN',@p0,@p1,@p2,3)", regular, codeRegular, Today.AddDays(-3))
        CloudExec("insert into Appointment_Loyalty_Details (Tenant,Employee,Client,Client_Code,Entry_Date,Count_Sessions) values ('Main','ADMIN',@p0,@p1,@p2,10)", due, codeDue, Today.AddDays(-1))

        ' A swiped card under the counter: the visit is counted as session 4.
        Dim appt = OpenSlot(1, 24)
        PickClient(appt, codeRegular, byCode:=True)
        Assert.Equal("Total Session Count: 3", appt.L_Free_Session.Text)
        Assert.False(appt.B_Add_Free_Service.Visible)
        Ui.Run(Sub() appt.CB_Room.SelectedItem = b.Room)
        AddService(appt, b.Service1)
        Dim last = CloudQuery("select top 1 Count_Sessions,Employee from Appointment_Loyalty_Details where Client_Code=@p0 order by ID desc", codeRegular).Rows(0)
        Assert.Equal(4D, CDec(last("Count_Sessions")))
        Ui.Click(appt.B_Save)

        ' A card at the counter: the free service is offered, added, and the count restarts.
        appt = OpenSlot(1, 60)
        Dim aid = appt.A_ID
        PickClient(appt, codeDue, byCode:=True)
        Assert.Equal("Client Is Eligible for a Free Session", appt.L_Free_Session.Text)
        Assert.True(appt.B_Add_Free_Service.Visible)
        Ui.Run(Sub() appt.CB_Room.SelectedItem = b.Room)
        Ui.Click(appt.B_Add_Free_Service)
        Dim freeId = CDec(Configuration.ConfigurationManager.AppSettings.Get("Appointment_Loyalty_Free_Service_ID"))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and Service_Id=@p1 and delete_flag='0'", CDec(aid), freeId)))
        last = CloudQuery("select top 1 Count_Sessions from Appointment_Loyalty_Details where Client_Code=@p0 order by ID desc", codeDue).Rows(0)
        Assert.Equal(0D, CDec(last("Count_Sessions")))
        Assert.False(appt.B_Add_Free_Service.Enabled)
        Ui.Click(appt.Button3)
        Forms.Frm_Appointment_Load.Close()
    End Sub

End Class
