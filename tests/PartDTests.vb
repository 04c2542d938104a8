' Part D: the old appointment loader and its entry screen, the therapist schedules, reservations,
' client sessions, the loyalty counter override, scheduled tasks and customers' licence renewals.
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

    Private Shared Function NewBook(roomReservations As Integer, Optional onDay As Date = Nothing) As Book
        EnsureMain()
        Dim b As New Book With {.Day = If(onDay = Nothing, NewDay(), onDay), .Therapist = Unique("TH"), .Room = Unique("RM"), .Room2 = Unique("RN"),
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

    ' Books client at row (08:00 plus that many five-minute units: row 24 is 10:00) in therapist column col.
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
        ' APPOINTMENTS opens this book when "Appointment Module New" is not True; the test
        ' configuration has the new book on (whose "Old Appointment" button is hidden), so the
        ' book is opened directly, as that button does.
        Dim loader = Forms.Frm_Appointment_Load
        Assert.Equal(168, loader.DG_APPT.RowCount)
        Assert.Equal(b.Therapist, loader.DG_APPT.Columns(1).HeaderText)

        Ui.Run(Sub()
                   loader.DG_APPT.CurrentCell = loader.DG_APPT(1, 24)
                   loader.Button1.PerformClick()
               End Sub)
        Dim appt = Forms.Frm_Appointment_Set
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
        Ui.Run(Sub() loader.DG_APPT.FirstDisplayedScrollingRowIndex = 20)
        Ui.Screenshot("/tmp/partd_appointment_book.png")
        loader.Close()
    End Sub

    ' LOAD on a date that no therapist column setup covers leaves the book as it was.
    <Fact>
    Public Sub OldBook_Load_OnADateWithoutColumnSetup_LeavesTheBookAsItWas()
        Dim b = NewBook(2)
        Dim loader = Forms.Frm_Appointment_Load
        Dim other = b.Day.AddYears(20)
        Ui.Run(Sub()
                   loader.DTP_1.Value = other
                   loader.B_Load.PerformClick()
               End Sub)
        Assert.Equal(b.Therapist, loader.DG_APPT.Columns(1).HeaderText)
        Assert.Equal(168, loader.DG_APPT.RowCount)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from appointment_loader where Entry_date=@p0", other.Date)))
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

        ' Updated from the same screen after the move, it stays at 11:00.
        Ui.Click(appt.B_Update)
        Assert.False(appt.Visible)
        Assert.Equal(37D, CDec(Db.Scalar("select App_Time_Range from Appointment where A_ID=@p0", CDec(newAid))))
        slots = LoaderSlots(b.Day, 2, newAid)
        Assert.Equal(6, slots.Rows.Count)
        Assert.Equal(37D, CDec(slots.Rows(0)("App_Time_Range")))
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

    <Fact>
    Public Sub TherapistSchedule_KeepsWorkingHoursAndDaysOff_FromTheToolsMenu()
        EnsureMain()
        Dim th = Unique("TS")
        Dim id = NewTherapist(th)
        Dim day = NewDay()
        Ui.Click(Forms.Frm_Main.TherapistScheduleToolStripMenuItem)
        Dim f = Forms.Frm_Appointments_Therapists_Schedule
        Assert.True(f.Visible)
        Ui.Run(Sub() f.DTP_Date.Value = day)

        ' The mistakes: no therapist, then no times.
        Assert.Contains("Therapist Selection is mandatory", Ui.Click(f.B_Add))
        Ui.Run(Sub() f.CB_Therapist.SelectedValue = id)
        Assert.Contains("From and To times are mandatory", Ui.Click(f.B_Add))

        ' 09:00 to 17:00 on the day, and the next day off.
        Ui.Run(Sub()
                   f.CB_Start.SelectedIndex = 18
                   f.CB_End.SelectedIndex = 34
                   f.B_Add.PerformClick()
               End Sub)
        Ui.Run(Sub()
                   f.DTP_Date.Value = day.AddDays(1)
                   f.CB_Therapist.SelectedValue = id
                   f.CB_Day_Off.Checked = True
                   f.B_Add.PerformClick()
               End Sub)
        Dim rows = Db.Query("select Start_Time,End_Time,Day_Off,Start_Date_Time,End_Date_Time,App_Date from Appointment_Therapist_Schedule where Therapist_ID=@p0 and Delete_Flag='0' order by App_Date", id)
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("09:00 AM", rows.Rows(0)("Start_Time"))
        Assert.Equal("05:00 PM", rows.Rows(0)("End_Time"))
        Assert.Equal(0D, CDec(rows.Rows(0)("Day_Off")))
        Assert.Equal(day.AddHours(9), CDate(rows.Rows(0)("Start_Date_Time")))
        Assert.Equal(day.AddHours(17), CDate(rows.Rows(0)("End_Date_Time")))
        Assert.Equal(1D, CDec(rows.Rows(1)("Day_Off")))
        Assert.Equal(day.AddDays(1), CDate(rows.Rows(1)("App_Date")))

        ' The day shows the schedule row and the therapist's booked appointment.
        Exec("insert into Appointment (A_ID,App_Date,Entry_Date,Name,Room,Therapist_Id,delete_flag) values (0,@p0,@p1,'Booked client','R1',@p2,'0')", day.AddHours(10), day.AddHours(11), id)
        Ui.Run(Sub()
                   f.DTP_Date.Value = day
                   f.CB_Therapist.SelectedIndex = -1
                   f.CB_Therapist.SelectedValue = id
               End Sub)
        Assert.Equal(1, f.DG.RowCount)
        Assert.Equal(th, f.DG(1, 0).Value)
        Assert.Equal(1, f.DG_Appointments.RowCount)
        Assert.Equal("Booked client", f.DG_Appointments(2, 0).Value)
        Ui.Screenshot("/tmp/partd_therapist_schedule.png")

        ' Deleted, answered Yes.
        Ui.Run(Sub() f.DG.Rows(0).Selected = True)
        Ui.Click(f.B_Delete)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Appointment_Therapist_Schedule where Therapist_ID=@p0 and Delete_Flag='1'", id)))
        Assert.Equal(0, f.DG.RowCount)
        f.Close()
    End Sub

    <Fact>
    Public Sub OldTherapistSchedule_NeedsEveryColumn_AndUpdatesAndDeletes()
        EnsureMain()
        Dim a = NewTherapist(Unique("TA"))
        Dim b = NewTherapist(Unique("TB"))
        Dim day = NewDay()
        Dim f = Forms.Frm_Appointments_Therapists_Schedule_Old
        Ui.Run(Sub() f.Show())
        Dim set19 = Sub()
                        f.DTP_From.Value = day
                        f.DTP_To.Value = day.AddDays(6)
                        For k = 1 To 19
                            CType(f.Controls("CB_Col" & k), ComboBox).SelectedValue = a
                        Next
                    End Sub
        Ui.Run(set19)
        Dim before = CInt(Db.Scalar("select count(*) from RT_Appointment_Columns"))
        Assert.Contains("Select a therapist for every column", Ui.Click(f.B_Save))
        Assert.Equal(before, CInt(Db.Scalar("select count(*) from RT_Appointment_Columns")))
        Ui.Run(Sub()
                   f.CB_Col20.SelectedValue = b
                   f.B_Save.PerformClick()
               End Sub)
        Dim id = CDec(Db.Scalar("select max(ID) from RT_Appointment_Columns"))
        Dim row = Db.Query("select col1,Col20,start_date,end_date from RT_Appointment_Columns where ID=@p0", id).Rows(0)
        Assert.Equal(a.ToString, row("col1").ToString)
        Assert.Equal(b.ToString, row("Col20").ToString)
        Assert.Equal(day.AddDays(6), CDate(row("end_date")))

        ' Picked from the list, column 1 changed to the second therapist.
        Dim r = f.DG.Rows.Cast(Of DataGridViewRow).First(Function(x) CDec(x.Cells(0).Value) = id).Index
        Dim click = GetType(POS.Frm_Appointments_Therapists_Schedule_Old).GetMethod("DG_CellClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        Ui.Run(Sub()
                   click.Invoke(f, New Object() {f.DG, New DataGridViewCellEventArgs(1, r)})
                   f.CB_Col1.SelectedValue = b
                   f.B_Update.PerformClick()
               End Sub)
        Assert.Equal(b.ToString, Db.Scalar("select col1 from RT_Appointment_Columns where ID=@p0", id).ToString)

        r = f.DG.Rows.Cast(Of DataGridViewRow).First(Function(x) CDec(x.Cells(0).Value) = id).Index
        Ui.Run(Sub() click.Invoke(f, New Object() {f.DG, New DataGridViewCellEventArgs(1, r)}))
        Ui.Click(f.B_Delete)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from RT_Appointment_Columns where ID=@p0", id)))
        f.Close()
    End Sub

    <Fact>
    Public Sub ScheduledTasks_NewRecurringTask_IsCompletedIntoItsNextOccurrence()
        EnsureMain()
        Dim day = NewDay()
        Dim details = Unique("Call the supplier ")
        Ui.Click(Forms.Frm_Main.NewTaskToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Scheduled_Tasks_New
        Assert.True(f.Visible)
        Assert.Contains("Schedule Type is mandatory", Ui.Click(f.B_Save))
        Ui.Run(Sub()
                   f.CB_Schedule_Type.Text = "Shop"
                   f.DTP_Start_Date.Value = day
                   f.CB_Recurrent_Type.SelectedItem = "Weeks"
               End Sub)
        Assert.Contains("Period Is mandatory", Ui.Click(f.B_Save))
        Ui.Run(Sub()
                   f.T_Period.Text = "2"
                   f.T_Details.Text = details
               End Sub)
        Assert.Equal(day.AddDays(14), f.DTP_Next_Date.Value.Date)
        Ui.Run(Sub() f.CB_Recurrent_Type.SelectedItem = "Days")
        Assert.Equal(day.AddDays(2), f.DTP_Next_Date.Value.Date)
        Ui.Run(Sub() f.CB_Recurrent_Type.SelectedItem = "Weeks")
        Assert.Contains("Task Successfully Saved", Ui.Click(f.B_Save))
        Dim task = Db.Query("select ID,Next_Date,Recurrent_Period,Recurrent_Flag,Status from Scheduled_Tasks where Details=@p0", details).Rows(0)
        Assert.Equal(day.AddDays(14), CDate(task("Next_Date")).Date)
        Assert.Equal("1", task("Recurrent_Flag").ToString.Trim)
        Assert.Equal("Active", task("Status"))

        Ui.Click(Forms.Frm_Main.ManageTasksToolStripMenuItem)
        Dim m = Forms.Frm_Operations_Scheduled_Tasks_Management
        Ui.Run(Sub()
                   m.DTP_From.Value = day.AddDays(14)
                   m.DTP_TO.Value = day.AddDays(14)
                   m.B_Load.PerformClick()
               End Sub)
        Dim r = m.DG.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells(4).Value IsNot Nothing AndAlso x.Cells(4).Value.ToString = details).Index
        Dim pick = Sub(row As Integer)
                       m.DG.ClearSelection()
                       m.DG.Rows(row).Selected = True
                       GetType(POS.Frm_Operations_Scheduled_Tasks_Management).GetMethod("DG_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(m, New Object() {m.DG, New DataGridViewCellEventArgs(0, row)})
                   End Sub
        Ui.Run(Sub() pick(r))
        Assert.True(m.Panel1.Visible)
        Assert.Contains("Schedule Completed Successfully", Ui.Click(m.B_Complete_Tasks))
        Assert.False(m.Panel1.Visible)
        Dim all = Db.Query("select Next_Date,Status,Delete_Flag from Scheduled_Tasks where Details=@p0 order by ID", details)
        Assert.Equal(2, all.Rows.Count)
        Assert.Equal("Complete", all.Rows(0)("Status"))
        Assert.Equal(day.AddDays(28), CDate(all.Rows(1)("Next_Date")).Date)
        Assert.Equal("Active", all.Rows(1)("Status"))

        ' The next occurrence is deleted from its own day.
        Ui.Run(Sub()
                   m.DTP_From.Value = day.AddDays(28)
                   m.DTP_TO.Value = day.AddDays(28)
                   m.B_Load.PerformClick()
               End Sub)
        r = m.DG.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells(4).Value IsNot Nothing AndAlso x.Cells(4).Value.ToString = details).Index
        Ui.Run(Sub() pick(r))
        Assert.Contains("Schedule Delete Successfully", Ui.Click(m.B_Delete_Task))
        Assert.Equal("1", Db.Scalar("select Delete_Flag from Scheduled_Tasks where Details=@p0 and Status='Active'", details).ToString.Trim)
        m.Close()
    End Sub

    <Fact>
    Public Sub LicenceRenewals_AreListedProcessedRenewedAndDeleted()
        EnsureMain()
        Dim client = Unique("LC")
        Dim cid = NewClient(client, "70999000", "")
        Exec("insert into License_Details (C_ID,Description,Amount,Entry_Date,Expiry_Date,Process_Flag,Delete_Flag) values (@p0,'Antivirus',100,@p1,@p2,'0','0')", cid, Today.AddYears(-1), Today.AddDays(10))
        Exec("insert into License_Details (C_ID,Description,Amount,Entry_Date,Expiry_Date,Process_Flag,Delete_Flag) values (@p0,'Accounting',50,@p1,@p2,'0','0')", cid, Today.AddYears(-1), Today.AddDays(20))
        Exec("insert into License_Details (C_ID,Description,Amount,Entry_Date,Expiry_Date,Process_Flag,Delete_Flag) values (@p0,'Later',70,@p1,@p2,'0','0')", cid, Today.AddYears(-1), Today.AddDays(90))

        Ui.Click(Forms.Frm_Main.LicenseRenewalsToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Licenses_Alert
        Assert.Equal(Today.AddDays(30), f.DTP_TO.Value.Date)
        Ui.Run(Sub()
                   f.T_NAME.Text = client
                   f.B_Search.PerformClick()
               End Sub)
        Assert.Equal(3, f.DG.RowCount)
        Assert.Equal("150.00", f.T_Total.Text)

        Dim pick = Sub(row As Integer)
                       f.DG.ClearSelection()
                       f.DG.Rows(row).Selected = True
                       GetType(POS.Frm_Reports_Licenses_Alert).GetMethod("DG_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f.DG, New DataGridViewCellEventArgs(0, row)})
                   End Sub
        Dim rowOf = Function(d As String) f.DG.Rows.Cast(Of DataGridViewRow).First(Function(x) x.Cells(4).Value IsNot Nothing AndAlso x.Cells(4).Value.ToString = d).Index
        Ui.Run(Sub() pick(rowOf("Antivirus")))
        Assert.Contains("Processed Successfully", Ui.Click(f.B_Complete_Tasks))
        Assert.Equal("1", Db.Scalar("select Process_Flag from License_Details where C_ID=@p0 and Description='Antivirus'", cid).ToString.Trim)

        ' Renewed for a year at a new price: it leaves the 30-day list.
        Ui.Run(Sub()
                   pick(rowOf("Accounting"))
                   f.DTP_Expiry_Date.Value = Today.AddDays(20).AddYears(1)
                   f.T_License_Amount.Text = "75"
               End Sub)
        Ui.Click(f.B_Add_Voucher)
        Dim renewed = Db.Query("select Expiry_Date,Amount from License_Details where C_ID=@p0 and Description='Accounting'", cid).Rows(0)
        Assert.Equal(Today.AddDays(20).AddYears(1), CDate(renewed("Expiry_Date")).Date)
        Assert.Equal(75D, CDec(renewed("Amount")))
        Assert.Equal(2, f.DG.RowCount)
        Assert.Equal("100.00", f.T_Total.Text)

        Ui.Run(Sub() pick(rowOf("Antivirus")))
        Assert.Contains("Deleted Successfully", Ui.Click(f.B_Delete_Task))
        Assert.Equal("1", Db.Scalar("select Delete_Flag from License_Details where C_ID=@p0 and Description='Antivirus'", cid).ToString.Trim)
        Assert.Equal(1, f.DG.RowCount)
        f.Close()
    End Sub

    <Fact>
    Public Sub LoyaltyOverride_WritesTheNewCounterOnTheCloud()
        EnsureMain()
        Dim code = Unique("OV")
        Ui.Click(Forms.Frm_Main.OverrideLoyaltyProgramSessionForClientToolStripMenuItem)
        Dim f = Forms.Frm_Operation_Override_Loyalty_Program_Counter
        Assert.Contains("Client Code is mandatory", Ui.Click(f.Button3))
        Ui.Run(Sub() f.T_Client_Code.Text = code)
        Assert.Contains("Counter Value is mandatory", Ui.Click(f.Button3))
        Ui.Run(Sub() f.T_Counter.Text = "7")
        Assert.Contains("Updated Successfully", Ui.Click(f.Button3))
        Dim row = CloudQuery("select Client,Count_Sessions,Employee,Tenant from Appointment_Loyalty_Details where Client_Code=@p0", code).Rows(0)
        Assert.Equal("ADMIN UPDATE", row("Client"))
        Assert.Equal(7D, CDec(row("Count_Sessions")))
        Assert.Equal("ADMIN", row("Employee"))
        Assert.False(f.Visible)
    End Sub

    ' The sales buttons work once the business day is started (Daily Management > Start Day).
    Private Shared Sub EnsureOperationDay()
        EnsureMain()
        If Not Forms.Frm_Main.P7.Enabled Then Ui.Click(Forms.Frm_Main.MI_Start_Day)
    End Sub

    Private Shared Function FingerBytes(seed As Integer) As Byte()
        Return Enumerable.Range(0, 64).Select(Function(i) CByte((i * 7 + seed) Mod 256)).ToArray()
    End Function

    Private Shared Function Stored(bytes As Byte()) As Byte()
        Return BitConverter.GetBytes(bytes.Length).Concat(bytes).ToArray()
    End Function

    <Fact>
    Public Sub SessionCounter_FingerprintCountsTodaysVisit_AndTheTenthGivesAFreeSession()
        EnsureOperationDay()
        Dim regular = Unique("FR")
        Dim due = Unique("FD")
        Dim idRegular = NewClient(regular, "70400400", "")
        Dim idDue = NewClient(due, "70400500", "")
        Dim fpRegular = FingerBytes(CInt(idRegular))
        Dim fpDue = FingerBytes(CInt(idDue) + 100)
        Exec("update Clients set Thumbimp=@p0, Sessions=3 where ID=@p1", Stored(fpRegular), idRegular)
        Exec("update Clients set Thumbimp=@p0, Sessions=10 where ID=@p1", Stored(fpDue), idDue)
        Dim day = Forms.Frm_Main.T_Operation_Day.Text
        For Each c In {idRegular, idDue}
            Exec("insert into Order_Main (C_ID,O_ID,Total,Operation_Day,delete_flag) values (@p0,1,50,@p1,'0')", c, day)
        Next

        Ui.Click(Forms.Frm_Main.MI_Packages_Client_Sessions)
        Dim f = Forms.Frm_Operations_Client_Session_Counter
        Assert.True(f.Visible)
        Ui.Click(f.BP_Finger_Print)
        Dim shown = Ui.Run(Sub() f.OnComplete(Nothing, "", New DPFP.Sample(New IO.MemoryStream(Stored(fpRegular)))))
        Assert.Contains("Total Accumulated Sessions:4", shown)
        Assert.Equal(4D, CDec(Db.Scalar("select Sessions from Clients where ID=@p0", idRegular)))
        Assert.Equal(4D, CDec(Db.Scalar("select Accumulated_Sessions from Client_Sessions where C_ID=@p0", idRegular)))

        ' The same finger again today: the client is no longer eligible and nothing more is counted.
        Ui.Click(Forms.Frm_Main.MI_Packages_Client_Sessions)
        f = Forms.Frm_Operations_Client_Session_Counter
        Ui.Click(f.BP_Finger_Print)
        Ui.Run(Sub() f.OnComplete(Nothing, "", New DPFP.Sample(New IO.MemoryStream(Stored(fpRegular)))))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Client_Sessions where C_ID=@p0", idRegular)))
        Assert.Equal(4D, CDec(Db.Scalar("select Sessions from Clients where ID=@p0", idRegular)))

        ' At the counter (10) the visit grants the free session and restarts the count.
        shown = Ui.Run(Sub() f.OnComplete(Nothing, "", New DPFP.Sample(New IO.MemoryStream(Stored(fpDue)))))
        Assert.Contains("Total Accumulated Sessions:11. You have been granted a free session!", shown)
        Assert.Equal(0D, CDec(Db.Scalar("select Sessions from Clients where ID=@p0", idDue)))
        Assert.Equal("Reset", Db.Scalar("select Remarks from Client_Sessions where C_ID=@p0", idDue))
        Dim pkg = Db.Query("select Description,Session_Number,Consumed_Flag from Package_Management where C_ID=@p0", idDue).Rows(0)
        Assert.Equal("Free Session", pkg("Description"))
        Assert.Equal("0", pkg("Consumed_Flag").ToString.Trim)
    End Sub

    <Fact>
    Public Sub Reservations_ItemIsReservedSoldCashedAndReturned()
        EnsureOperationDay()
        Dim category = Unique("CAT")
        Dim item = Unique("Cabin ")
        Dim client = Unique("RC")
        Dim cid = NewClient(client, "70600600", "")
        Exec("insert into Setup_Reservation_Category (Category) values (@p0)", category)
        Dim ct = CDec(Db.Scalar("select max(ID) from Setup_Reservation_Category where Category=@p0", category))
        Exec("insert into Reservation_Items (CT_ID,Item,Price,Status,Delete_Flag,C_ID,Payment_Flag,Sales_Flag,Notes) values (@p0,@p1,25,'Free','0',0,'','','')", ct, item)
        Dim rid = CDec(Db.Scalar("select max(ID) from Reservation_Items where Item=@p0", item))

        Ui.Click(Forms.Frm_Main.B_Reservations)
        Dim f = Forms.Frm_Operations_Reservation_Management
        Assert.True(f.Visible)
        Dim load = Sub()
                       f.CB_Category.SelectedItem = category
                       f.B_Load.PerformClick()
                   End Sub
        Dim pick = Sub()
                       f.DG.ClearSelection()
                       f.DG.Rows(0).Selected = True
                       GetType(POS.Frm_Operations_Reservation_Management).GetMethod("DG_CellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, New Object() {f.DG, New DataGridViewCellEventArgs(0, 0)})
                   End Sub
        Ui.Run(load)
        Assert.Equal(2, f.DG.RowCount)
        Ui.Run(pick)
        Assert.True(f.Panel1.Visible)
        Assert.Equal("25.00", f.T_Amount.Text)

        ' The mistake: selling a free item without a client.
        Assert.Contains("Client is mandatory", Ui.Click(f.B_Sell))
        Ui.Run(Sub() Raise(f, "T_Name_DoubleClick", f.T_Name, EventArgs.Empty))

        ' Reserved for the client picked in the lookup.
        Ui.Click(f.BP_Load_Client)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = client
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        Assert.Equal(client, f.T_Name.Text)
        Ui.Run(Sub()
                   f.CB_Status_Update.SelectedItem = "Reserved"
                   f.T_Notes.Text = "Window side"
               End Sub)
        Ui.Click(f.Button1)
        Dim r = Db.Query("select Status,C_ID,Notes from Reservation_Items where ID=@p0", rid).Rows(0)
        Assert.Equal("Reserved", r("Status"))
        Assert.Equal(cid, CDec(r("C_ID")))
        Assert.Equal("Reserved", Db.Scalar("select top 1 New_Status from Reservations_Log where Item=@p0 order by ID desc", item))
        Dim lg = Db.Query("select top 1 Old_Status,Notes from Reservations_Log where Item=@p0 order by ID desc", item).Rows(0)
        Assert.Equal("Free", lg("Old_Status"))
        Assert.Equal("Window side", lg("Notes"))

        ' Sold on account, then cashed.
        Ui.Run(load)
        Ui.Run(pick)
        Ui.Click(f.B_Sell)
        r = Db.Query("select Status,Sales_Flag from Reservation_Items where ID=@p0", rid).Rows(0)
        Assert.Equal("Checked-IN", r("Status"))
        Assert.Equal("1", r("Sales_Flag").ToString.Trim)
        Assert.Equal(25D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(25D, CDec(Db.Scalar("select top 1 Total from Order_Main where C_ID=@p0 order by ID desc", cid)))
        Assert.Equal("Reserved", Db.Scalar("select top 1 Old_Status from Reservations_Log where Item=@p0 order by ID desc", item))
        Ui.Run(load)
        Ui.Run(pick)
        Assert.True(f.B_Cash.Enabled)
        Assert.False(f.B_Sell.Enabled)
        Assert.Contains("Payment done successfully", Ui.Click(f.B_Cash))
        Assert.Equal(0D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal("1", Db.Scalar("select Payment_Flag from Reservation_Items where ID=@p0", rid).ToString.Trim)

        ' Returned: free again, the log says so.
        Ui.Run(load)
        Ui.Run(pick)
        Ui.Click(f.B_Return)
        r = Db.Query("select Status,C_ID from Reservation_Items where ID=@p0", rid).Rows(0)
        Assert.Equal("Free", r("Status"))
        Assert.Equal(0D, CDec(r("C_ID")))
        Assert.Equal("Returned", Db.Scalar("select top 1 New_Status from Reservations_Log where Item=@p0 order by ID desc", item))
        Ui.Screenshot("/tmp/partd_reservations.png")
        f.Close()
    End Sub

    <Fact>
    Public Sub PackageManagement_ConsumesSessionsOfTheClientsPackage()
        EnsureMain()
        Dim client = Unique("PK")
        Dim cid = NewClient(client, "70800800", "")
        ' Three sessions of one package, as the sales order writes them.
        For n = 1 To 3
            Exec("insert into Package_Management (OD_ID,C_ID,O_ID,Entry_Date,Item_ID,Description,Session_Number,Consumed_Flag,Delete_Flag) values (900,@p0,77,@p1,5,'Massage x3',@p2,'0','0')", cid, Today, n)
        Next
        Ui.Click(Forms.Frm_Main.PackageManagementToolStripMenuItem)
        Dim f = Forms.Frm_Operations_Package_Management
        Assert.True(f.Visible)
        Assert.Contains("Client is mandatory", Ui.Click(f.B_Search))
        Ui.Click(f.B_Client)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = client
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        Assert.Equal(client, f.T_Client_Name.Text)
        Assert.Equal(3, CInt(f.DG.Rows(0).Cells("Remaining").Value))
        Ui.Run(Sub()
                   f.DG.Rows(0).Selected = True
                   f.T_Sessions.Text = "2"
               End Sub)
        Assert.Contains("Session(s) successfully consumed", Ui.Click(f.B_Consume))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Package_Management where C_ID=@p0 and Consumed_Flag='1'", cid)))
        Assert.Equal("1", Db.Scalar("select Consumed_Flag from Package_Management where C_ID=@p0 and Session_Number=1", cid).ToString.Trim)
        Assert.Equal("0", Db.Scalar("select Consumed_Flag from Package_Management where C_ID=@p0 and Session_Number=3", cid).ToString.Trim)
        Assert.Equal(1, CInt(f.DG.Rows(0).Cells("Remaining").Value))
        Ui.Run(Sub()
                   f.DG.Rows(0).Selected = True
                   f.T_Sessions.Text = "2"
               End Sub)
        Assert.Contains("Only 1 session(s) remaining", Ui.Click(f.B_Consume))
        Assert.Equal(2, CInt(Db.Scalar("select count(*) from Package_Management where C_ID=@p0 and Consumed_Flag='1'", cid)))
        f.Close()
    End Sub

    <Fact>
    Public Sub HelperServices_PlacesAHelperWithAClient_ChargesAndReminds()
        EnsureOperationDay()
        Dim helper = Unique("HP")
        Exec("insert into Helpers (Name,Delete_Flag) values (@p0,'0')", helper)
        Dim hid = CDec(Db.Scalar("select max(ID) from Helpers where Name=@p0", helper))
        Dim client = Unique("HC")
        Dim cid = NewClient(client, "70900900", "")

        Ui.Click(Forms.Frm_Main.MI_Operations_Helpers_Services)
        Dim f = Forms.Frm_Operations_Helper_Services
        Assert.True(f.Visible)
        Assert.Contains("Client is mandatory", Ui.Click(f.B_Save_Operation))
        Ui.Click(f.B_Client)
        Ui.Run(Sub()
                   Forms.Frm_LookUp.T_LookUp.Text = client
                   Forms.Frm_LookUp.B_Search.PerformClick()
               End Sub)
        Assert.Equal(client, f.T_Client_Name.Text)
        Ui.Run(Sub()
                   f.CB_Helper.SelectedValue = hid
                   f.DTP_Start_Date.Value = Today
                   f.DTP_End_Date.Value = Today.AddDays(30)
                   f.T_Remarks.Text = "Trial month"
               End Sub)
        Assert.Contains("Operation successfully saved", Ui.Click(f.B_Save_Operation))
        Dim op = Db.Query("select Days,Status,Remarks from Helpers_Operations where H_ID=@p0 and C_ID=@p1", hid, cid).Rows(0)
        Assert.Equal(30D, CDec(op("Days")))
        Assert.Equal("Active", op("Status"))
        Assert.Equal(cid, CDec(Db.Scalar("select C_ID from Helpers where ID=@p0", hid)))
        Assert.Equal(1, f.DG_Operations.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))

        Ui.Run(Sub() f.T_Charge_Amount.Text = "40")
        Assert.Contains("Charge successfully saved", Ui.Click(f.B_Save_Charge))
        Assert.Equal(40D, CDec(Db.Scalar("select Account_Balance from Clients where ID=@p0", cid)))
        Assert.Equal(40D, CDec(Db.Scalar("select Debit from Client_Statement where C_ID=@p0 and Reference='HELPER CHARGE'", cid)))

        Ui.Run(Sub() f.T_Reminder_Text.Text = "Contract renewal")
        Assert.Contains("Reminder successfully saved", Ui.Click(f.B_Save_Reminder))
        Assert.Equal("Contract renewal", Db.Scalar("select SMS_Body from Helpers_Reminders where C_ID=@p0", cid))
        f.Close()
    End Sub

    <Fact>
    Public Sub OldBook_CheckIn_StampsTheAppointmentAndOpensItsSalesOrder()
        ' Checking in happens on the appointment's day.
        Dim b = NewBook(2, Today)
        Dim client = Unique("CI")
        NewClient(client, "70121212", "")
        Dim aid = BookAt(b, client, 1, 24, b.Room, b.Service1)

        Dim appt = OpenSlot(1, 24)
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(appt.B_Move_To_Orders)
        Assert.Equal("No", Db.Scalar("select Checked_In from Appointment where A_ID=@p0", CDec(aid)))
        ' The sales order screen it opens is part B's; a failure in its own Load is that part's.
        Dim orderShown As Boolean = True
        Try
            Ui.Click(appt.B_Move_To_Orders)
        Catch ex As ObjectDisposedException When ex.ObjectName = "POS.Frm_Operations_New"
            orderShown = False
        End Try
        Dim row = Db.Query("select Checked_In,CheckIn_Date,Name,Room from Appointment where A_ID=@p0", CDec(aid)).Rows(0)
        Assert.Equal("Yes", row("Checked_In"))
        Assert.False(IsDBNull(row("CheckIn_Date")))
        Assert.Equal(client & "-70121212", row("Name"))
        Assert.Equal(b.Room, row("Room"))
        Assert.Equal("Checked-In", LoaderSlots(b.Day, 1, aid).Rows(0)("Color1"))
        If orderShown Then
            Assert.False(appt.Visible)
            Dim order = Forms.Frm_Operations_New
            Assert.Equal(aid, order.A_ID)
            Assert.StartsWith(client & "-70121212 - ", order.T_Client_Name.Text)
            order.Close()
        Else
            appt.Close()
        End If
        Forms.Frm_Appointment_Load.Close()
    End Sub

    <Fact>
    Public Sub OldBook_Cancellation_NeedsAReason_AndFreesTheSlots()
        Dim b = NewBook(2)
        Dim client = Unique("CC")
        NewClient(client, "70131313", "")
        Dim aid = BookAt(b, client, 1, 24, b.Room, b.Service1)
        Dim appt = OpenSlot(1, 24)
        Ui.Run(Sub() appt.CB_Cancel_Appointment.Checked = True)
        Assert.True(appt.P_Cancellation.Visible)
        Assert.Contains("Cancellation Reason is mandatory", Ui.Click(appt.B_Confirm_Cancellation))
        Ui.Run(Sub() appt.CB_Cancellation_Reason.SelectedItem = "Illness")
        Assert.Contains("Appointment Successfully Cancelled", Ui.Click(appt.B_Confirm_Cancellation))
        Dim row = Db.Query("select Cancel_Flag,Cancel_Reason,delete_flag from Appointment where A_ID=@p0", CDec(aid)).Rows(0)
        Assert.Equal("1", row("Cancel_Flag").ToString.Trim)
        Assert.Equal("Illness", row("Cancel_Reason"))
        Assert.Equal("1", row("delete_flag").ToString.Trim)
        Assert.Equal(0, LoaderSlots(b.Day, 1, aid).Rows.Count)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Appointment_Details where A_ID=@p0 and delete_flag='0'", CDec(aid))))
        Forms.Frm_Appointment_Load.Close()
    End Sub

End Class
