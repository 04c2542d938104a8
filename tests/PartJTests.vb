' Part J: SMS (through the SMS gateway stand-in), e-mail and caller ID, run from the home screen's buttons,
' menus and counters; the rows land in Bulk_SMS_Details, Bulk_SMS_Failure, tap_log, email_library and
' Setup_Helpers_SMS_Type.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection

Public Class PartJTests

#Region "Helpers"

    Private Shared Function Main() As POS.Frm_Main
        If Not Forms.Frm_Main.Visible Then Ui.OpenMain()
        Return Forms.Frm_Main
    End Function

    Private Shared Seq As Integer = 0

    ''' <summary>An 8-digit local mobile number starting with prefix that no other test uses.</summary>
    Private Shared Function Mobile(prefix As String) As String
        Seq += 1
        Return prefix & (DateTime.Now.ToString("mmss") & (Seq Mod 100).ToString("00") & "00").Substring(0, 8 - prefix.Length)
    End Function

    Private Shared Sub AddClient(name As String, mobile As String, Optional group As String = "")
        Exec("insert into Clients (Name,Mobile,Email,address,Remarks,Code,Fidelity_Discount,Account_Balance,Delete_Flag,Groups,Warehouse) values (@p0,@p1,'','Beirut','',@p0,'0',0,'0',@p2,@p3)",
             name, mobile, group, ConfigurationManager.AppSettings.Get("Default Warehouse"))
    End Sub

    ''' <summary>The SMS logged for a number (as the gateway was sent it), newest first.</summary>
    Private Shared Function Sms(number As String) As DataTable
        Return Db.Query("select Bulk_ID, Mobile_Number, SMS_Body, Sender_ID, Status, Response_Code from Bulk_SMS_Details where Mobile_Number=@p0 order by ID desc", number)
    End Function

    Private Shared Sub Raise(c As Object, method As String, e As Object)
        Dim t = c.GetType()
        Dim m As MethodInfo = Nothing
        Do While m Is Nothing AndAlso t IsNot Nothing
            m = t.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.DeclaredOnly, Nothing, {e.GetType()}, Nothing)
            t = t.BaseType
        Loop
        m.Invoke(c, {e})
    End Sub

    Private Shared Function Texts(dg As DataGridView, column As String) As List(Of String)
        Dim l As New List(Of String)
        For Each r As DataGridViewRow In dg.Rows
            If Not r.IsNewRow Then l.Add(If(r.Cells(column).Value, "").ToString.Trim)
        Next
        Return l
    End Function

#End Region

    ' J1: SEND SMS -> the bulk SMS screen -> SMS to a group of clients.
    <Fact>
    Public Sub J1_SendSmsToAGroupFromTheHomeScreen()
        Dim group = Unique("GRP")
        Dim m1 = Mobile("7"), m2 = Mobile("8")
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,'0','0')", group)
        AddClient(Unique("Ann"), m1, group)
        AddClient(Unique("Bob"), Mobile("04"), group)   ' 01, 04 and 09 numbers are not sent
        AddClient(Unique("Cid"), m2, group)

        Dim home = Main()
        Ui.Click(home.B_Send_SMS)
        Dim menu = Forms.Frm_Bulk_SMS_Main
        Assert.True(menu.Visible)
        Ui.Click(menu.B_SMS_All)
        Dim f = Forms.Frm_Bulk_SMS_New
        Assert.True(f.Visible)

        f.CB_Group.Text = group
        Assert.Contains(group, f.CB_Group.Items.Cast(Of Object).Select(Function(o) o.ToString).ToList())
        Assert.True(CInt(f.T_Total_Clients.Text) >= 2)

        ' The body is empty: nothing is sent.
        f.CB_Sender_ID.Text = "POS"
        Assert.Contains("SMS Body is mandatory", Ui.Click(f.Button1))
        Assert.Equal(0, Sms("961" & m1).Rows.Count)

        Dim text = Unique("Sale this week ")
        f.T_SMS_Body.Text = text
        Ui.Pump(200) : Ui.Screenshot("/tmp/partj_bulk_sms.png")
        Dim msgs = Ui.Click(f.Button1)
        Assert.Contains("SMS Sending in progress...Please wait until page is closed", msgs)
        Assert.False(f.Visible)

        For Each n In {"961" & m1, "961" & m2}
            Dim rows = Sms(n)
            Assert.Equal(1, rows.Rows.Count)
            Assert.Equal(text, rows.Rows(0)("SMS_Body").ToString)
            Assert.Equal("POS", rows.Rows(0)("Sender_ID").ToString)
            Assert.Equal("Sent", rows.Rows(0)("Status").ToString)
            Assert.StartsWith("OK:", rows.Rows(0)("Response_Code").ToString)
        Next
        Assert.Equal(Sms("961" & m1).Rows(0)("Bulk_ID"), Sms("961" & m2).Rows(0)("Bulk_ID"))
        CloseForm(menu)
    End Sub

    ' J1: a test SMS sent first from the bulk SMS screen goes to the test number only, not again with the bulk SMS.
    <Fact>
    Public Sub J1_TestSmsBeforeTheBulkSmsGoesToTheTestNumberOnly()
        Dim group = Unique("TGR")
        Dim m1 = Mobile("7"), tester = Mobile("8")
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,'0','0')", group)
        AddClient(Unique("Gus"), m1, group)
        Dim home = Main()
        Ui.Click(home.B_Send_SMS)
        Dim menu = Forms.Frm_Bulk_SMS_Main
        Ui.Click(menu.B_SMS_All)
        Dim f = Forms.Frm_Bulk_SMS_New
        f.CB_Group.Text = group
        f.CB_Sender_ID.Text = "POS"
        f.T_SMS_Body.Text = Unique("Offer ")
        f.T_Test_Mobile.Text = tester
        Ui.Click(f.Button2)
        Assert.Equal(1, Sms("961" & tester).Rows.Count)

        Ui.Click(f.Button1)
        Assert.Equal(1, Sms("961" & m1).Rows.Count)
        Assert.Equal(1, Sms("961" & tester).Rows.Count)
        CloseForm(menu)
    End Sub

    ' J1: the personalised, single-client, other-contacts and callers screens of the SEND SMS screen.
    <Fact>
    Public Sub J1_PersonalisedSingleClientAndOtherContactsScreensSendTheirText()
        Dim group = Unique("PGR")
        Dim name1 = Unique("Dana"), m1 = Mobile("7")
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,'0','0')", group)
        AddClient(name1, m1, group)
        Dim home = Main()
        Ui.Click(home.B_Send_SMS)
        Dim menu = Forms.Frm_Bulk_SMS_Main

        ' Personalised: "<body 1> <client name>, <body 2>" to each client of the group.
        Ui.Click(menu.B_SMS_Personalised)
        Dim p = Forms.Frm_Bulk_SMS_Personalised_New
        p.CB_Sender_ID.Text = "POS"
        p.CB_Group.Text = group
        p.T_SMS_Body_2.Text = ""
        Assert.Contains("SMS Body is mandatory", Ui.Click(p.Button1))
        p.T_SMS_Body_2.Text = "your order is ready"
        Ui.Click(p.Button1)
        Assert.Equal("Dear " & name1 & ", your order is ready", Sms("961" & m1).Rows(0)("SMS_Body").ToString)
        ' The batch is printed: Z_Bulk_SMS holds it and the print form shows it.
        Assert.True(Forms.Frm_Print_Bulk_SMS.Visible)
        Assert.Equal("961" & m1, Db.Scalar("select Mobile_Number from Z_Bulk_SMS").ToString.Trim)
        CloseForm(Forms.Frm_Print_Bulk_SMS)

        ' Single client: 03 numbers lose their 0 behind 961; "Dear <name>, " when the name box is ticked.
        Ui.Click(menu.B_SMS_Single_Client)
        Dim s = Forms.Frm_Bulk_SMS_Single_Client
        Dim m3 = Mobile("03")
        s.T_Mobile.Text = m3
        s.T_Name.Text = "Eve"
        s.CB_SMS_Client_Name.Checked = True
        s.T_SMS_Body.Text = "thank you"
        Assert.Contains("Sender ID is mandatory", Ui.Click(s.Button3))
        s.CB_Sender_ID.Text = "POS"
        Ui.Click(s.Button3)
        Dim local = "961" & m3.Substring(1)
        Assert.Equal("Dear Eve, thank you", Sms(local).Rows(0)("SMS_Body").ToString)

        ' Other contacts: the numbers of Other_Contacts that are not clients.
        Dim other = Mobile("7")
        Exec("insert into Other_Contacts (Mobile,Delete_Flag) values (@p0,'0')", other)
        Ui.Click(menu.B_SMS_Other_Contacts)
        Dim o = Forms.Frm_Bulk_SMS_Other_Contacts_New
        Assert.True(CInt(o.T_Total_Clients.Text) >= 1)
        o.CB_Sender_ID.Text = "POS"
        o.T_SMS_Body.Text = "open day"
        Ui.Click(o.Button1)
        Assert.Equal("open day", Sms("961" & other).Rows(0)("SMS_Body").ToString)
        CloseForm(Forms.Frm_Print_Bulk_SMS)
        CloseForm(menu)
    End Sub

    ' J1: the personalised screen on a group without clients sends nothing and shows the empty report.
    <Fact>
    Public Sub J1_PersonalisedSmsToAGroupWithoutClientsShowsAnEmptyReport()
        Dim group = Unique("EGR")
        Exec("insert into Setup_Group (Groups,Discount,Delete_Flag) values (@p0,'0','0')", group)
        Dim home = Main()
        Ui.Click(home.B_Send_SMS)
        Dim menu = Forms.Frm_Bulk_SMS_Main
        Ui.Click(menu.B_SMS_Personalised)
        Dim p = Forms.Frm_Bulk_SMS_Personalised_New
        p.CB_Sender_ID.Text = "POS"
        p.CB_Group.Text = group
        p.T_SMS_Body_2.Text = "see you soon"
        Ui.Click(p.Button1)
        Assert.True(Forms.Frm_Print_Bulk_SMS.Visible)
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Z_Bulk_SMS")))
        CloseForm(Forms.Frm_Print_Bulk_SMS)
        CloseForm(menu)
    End Sub

    ' J1: with the client name ticked, the single-client SMS is "Dear <name>, " and the whole body, near its 120 characters too.
    <Fact>
    Public Sub J1_SingleClientSmsWithTheNameKeepsTheWholeBody()
        Dim home = Main()
        Ui.Click(home.B_Send_SMS)
        Dim menu = Forms.Frm_Bulk_SMS_Main
        Ui.Click(menu.B_SMS_Single_Client)
        Dim s = Forms.Frm_Bulk_SMS_Single_Client
        Dim m = Mobile("7")
        s.T_Mobile.Text = m
        s.T_Name.Text = "Eve"
        s.CB_SMS_Client_Name.Checked = True
        Dim body = "Your appointment is confirmed for tomorrow at ten. Please come ten minutes early and bring your card. Thank you"
        s.T_SMS_Body.Text = body
        s.CB_Sender_ID.Text = "POS"
        Ui.Click(s.Button3)
        Assert.Equal("Dear Eve, " & body, Sms("961" & m).Rows(0)("SMS_Body").ToString)
        CloseForm(menu)
    End Sub

    ' J2: SMS REPORT lists the SMS of the chosen days and prints them.
    <Fact>
    Public Sub J2_SmsReportListsAndPrintsTheDaysSms()
        Dim m = Mobile("7")
        POS.Cls_Send_SMS_Broadnet.FnSendSMSType3(CStr(CInt(Db.Scalar("select isnull(max(Bulk_ID),0) from Bulk_SMS_Details")) + 1), "961" & m, "report me", "POS")
        Dim home = Main()
        Ui.Click(home.B_SMS_REPORT)
        Dim r = Forms.Frm_Reports_Bulk_SMS_Report
        Assert.True(r.Visible)

        ' Yesterday only: today's SMS are not listed.
        r.DTP_From.Value = Today.AddDays(-1) : r.DTP_TO.Value = Today.AddDays(-1)
        Ui.Click(r.B_Search)
        Assert.DoesNotContain("961" & m, Texts(r.DG_Details, "Mobile_Number"))

        r.DTP_From.Value = Today : r.DTP_TO.Value = Today
        Ui.Click(r.B_Search)
        Assert.Contains("961" & m, Texts(r.DG_Details, "Mobile_Number"))
        Dim total = CInt(Db.Scalar("select count(*) from Bulk_SMS_Details where Trasaction_Date >= @p0", Today))
        Assert.Equal(total.ToString, r.T_Total_SMS.Text)
        Ui.Pump(200) : Ui.Screenshot("/tmp/partj_sms_report.png")

        Ui.Click(r.B_Print)
        Assert.True(Forms.Frm_Print_Bulk_SMS.Visible)
        Assert.Equal(total, CInt(Db.Scalar("select count(*) from Z_Bulk_SMS")))
        Assert.Equal(total, CInt(Db.Scalar("select max(Total) from Z_Bulk_SMS")))
        CloseForm(Forms.Frm_Print_Bulk_SMS)
        CloseForm(r)
    End Sub

    ' J3: the birthday counter opens the birthday SMS screen; today's birthdays get "<body 1> <name>, <body 2>".
    <Fact>
    Public Sub J3_BirthdaySmsFromTheBirthdayCounter()
        Dim name = Unique("Bday"), m = Mobile("7")
        ' Clients 0, 1 and -1 are the program's own: the birthday list leaves them out.
        Do While CInt(Db.Scalar("select isnull(max(ID),0) from Clients")) < 1
            AddClient(Unique("Walk-in"), "")
        Loop
        AddClient(name, m)
        Exec("update Clients set Bday_Date=@p0, bday_Flag='1' where Mobile=@p1", New Date(1990, Today.Month, Today.Day), m)
        Dim home = Main()
        Ui.Run(Sub() Raise(home.L_General_1, "OnDoubleClick", EventArgs.Empty))
        Dim f = Forms.Frm_Bulk_SMS_Birthday_New
        Assert.True(f.Visible)
        f.CB_Sender_ID.Text = "POS"
        f.T_SMS_Body_2.Text = "happy birthday"
        ' Nothing loaded yet.
        Assert.Contains("No Client were loaded", Ui.Click(f.Button1))

        Ui.Click(f.Button2)
        Assert.Contains(m, Texts(f.DG_Clients, "Mobile"))
        Ui.Pump(200) : Ui.Screenshot("/tmp/partj_birthday.png")
        Ui.Click(f.Button1)
        Assert.Equal("Dear " & name & ", happy birthday", Sms("961" & m).Rows(0)("SMS_Body").ToString)
    End Sub

    ' The SMS class: a message the gateway refuses is logged as failed and kept as pending (R0) for re-sending.
    <Fact>
    Public Sub SmsTheGatewayRefusesIsLoggedFailedAndPending()
        Dim m = "961" & Mobile("7")
        Dim bulk = CStr(CInt(Db.Scalar("select isnull(max(Bulk_ID),0) from Bulk_SMS_Details")) + 1)
        Dim answer = POS.Cls_Send_SMS_Broadnet.FnSendSMSType3(bulk, m, "no sender", "")
        Assert.StartsWith("ERROR:", answer)
        Assert.Equal("Failed", Sms(m).Rows(0)("Status").ToString)
        Assert.Equal("R0", Db.Scalar("select Status from Bulk_SMS_Failure where Mobile=@p0", m).ToString.Trim)

        ' International numbers go through FnSendSMSType3_Int and are logged the same way.
        Dim intl = "33" & Mobile("6")
        Assert.StartsWith("OK:", POS.Cls_Send_SMS_Broadnet.FnSendSMSType3_Int(bulk, intl, "bonjour", "POS"))
        Assert.Equal("Sent", Sms(intl).Rows(0)("Status").ToString)
    End Sub

    ' J4: Operations > Re-Process Pending SMS sends the pending SMS again, or cancels them.
    <Fact>
    Public Sub J4_ReprocessPendingSmsSendsOrCancelsThem()
        Dim m1 = "961" & Mobile("7"), m2 = "961" & Mobile("8"), m0 = "961" & Mobile("7")
        For Each m In {m1, m2}
            Exec("insert into Bulk_SMS_Failure (Entry_Date,Bulk_ID,Mobile,Body,Sender_ID,Status) values (@p0,1,@p1,'pending text','POS','R0')", Now, m)
        Next
        ' A status '0' row is listed but not sent, so sending leaves it as it is.
        Exec("insert into Bulk_SMS_Failure (Entry_Date,Bulk_ID,Mobile,Body,Sender_ID,Status) values (@p0,1,@p1,'held text','POS','0')", Now, m0)
        Dim home = Main()
        Ui.Click(home.ReProcessPendingSMSToolStripMenuItem)
        Dim f = Forms.Frm_Bulk_SMS_Reprocess_Pending
        Assert.True(f.Visible)
        Assert.StartsWith("Pending SMS: ", f.L_Pending_SMS.Text)
        Assert.True(CInt(f.L_Pending_SMS.Text.Substring(13)) >= 2)

        Ui.Click(f.B_Load_Details)
        Assert.Contains(m1, Texts(f.DG, "Mobile"))
        Ui.Pump(200) : Ui.Screenshot("/tmp/partj_reprocess.png")

        ' Answering No sends nothing.
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.B_Save)
        Assert.Equal(0, Sms(m1).Rows.Count)

        Ui.Click(f.B_Save)
        Assert.Equal("pending text", Sms(m1).Rows(0)("SMS_Body").ToString)
        Assert.Equal("Pending SMS: " & Db.Scalar("select count(ID) from Bulk_SMS_Failure where Status='R0'").ToString, f.L_Pending_SMS.Text)
        Assert.Equal("Sent", Sms(m2).Rows(0)("Status").ToString)
        Assert.Equal("1", Db.Scalar("select Status from Bulk_SMS_Failure where Mobile=@p0", m1).ToString.Trim)
        Assert.DoesNotContain(m1, Texts(f.DG, "Mobile"))
        Assert.Equal(0, Sms(m0).Rows.Count)
        Assert.Equal("0", Db.Scalar("select Status from Bulk_SMS_Failure where Mobile=@p0", m0).ToString.Trim)

        ' Cancel: a pending SMS cancelled from the grid is not sent.
        Dim m3 = "961" & Mobile("7")
        Exec("insert into Bulk_SMS_Failure (Entry_Date,Bulk_ID,Mobile,Body,Sender_ID,Status) values (@p0,1,@p1,'cancel me','POS','R0')", Now, m3)
        Ui.Click(f.B_Load_Details)
        Ui.Click(f.B_Cancel)
        Assert.Equal("2", Db.Scalar("select Status from Bulk_SMS_Failure where Mobile=@p0", m3).ToString.Trim)
        Assert.Equal(0, Sms(m3).Rows.Count)
        CloseForm(f)
    End Sub

    ' J5: Daily Management > Management Reporting re-sends the day's SMS report to the management numbers
    ' and e-mails the day's reports.
    <Fact>
    Public Sub J5_EndOfDayManagementResendsTheSmsAndEmailReports()
        Dim m = "961" & Mobile("7")
        Dim mail = Unique("boss") & "@example.com"
        ' A management number kept without an e-mail, ahead of the address, must not stop the mails to it.
        Exec("insert into email_library (Email,Mobile) values ('',@p0)", "961" & Mobile("8"))
        Exec("insert into email_library (Email,Mobile) values (@p0,@p1)", mail, m)
        Dim home = Main()
        Ui.Click(home.ManagementReportingSMSEmailToolStripMenuItem)
        Dim f = Forms.Frm_End_Day_Management
        Assert.True(f.Visible)

        Ui.Click(f.B_Save)
        Dim body = Sms(m).Rows(0)("SMS_Body").ToString
        Assert.StartsWith("Operation Day: " & CDate(f.DTP_Operation_Day.Text).ToString("dd-MM-yyyy"), body)
        Assert.Contains("Total Sales:", body)
        Assert.Contains("Total Revenue:", body)

        ' The day's reports are opened one after another and each mails its PDF to email_library. The day is one
        ' without the other tests' sales: the group report stores its total as shown ("1,234.00"), which a numeric
        ' column refuses.
        f.DTP_Operation_Day.Value = Today.AddYears(-20)
        Dim box = "/tmp/pos/mail/new"
        Dim mailed = Function(report As String) If(IO.Directory.Exists(box), IO.Directory.GetFiles(box).Count(Function(p) IO.File.ReadAllText(p).Contains(report) AndAlso IO.File.ReadAllText(p).Contains(mail)), 0)
        Dim reports = {"Expenses Report", "Detailed Sales Report", "Groups Sales Report", "Cash Report"}
        Dim before = reports.Select(mailed).ToList()
        Dim msgs = Ui.Click(f.Button1)
        Ui.Pump(1000) : Ui.Screenshot("/tmp/partj_end_day.png")
        Assert.Empty(msgs.Where(Function(t) t.Contains("Exception")))
        For i = 0 To reports.Length - 1
            Assert.True(mailed(reports(i)) > before(i), reports(i) & " was mailed")
        Next
        For Each frm In Application.OpenForms.Cast(Of Form).ToList()
            If frm.Name.StartsWith("Frm_Print") OrElse frm.Name.StartsWith("Frm_Reports") Then CloseForm(frm)
        Next
        CloseForm(f)
    End Sub

    ' J7: Setup > Email Management keeps the management e-mails and mobiles.
    <Fact>
    Public Sub J7_EmailLibraryAddsEntriesAndRefusesEmptyOrDuplicate()
        Dim home = Main()
        Ui.Click(home.EmailManagementToolStripMenuItem)
        Dim f = Forms.Frm_Setup_Email_Library
        Assert.True(f.Visible)
        Assert.Contains("Email or Mobile is mandatory", Ui.Click(f.Button1))

        Dim mail = Unique("mgr") & "@example.com"
        f.T_Email.Text = mail : f.T_Mobile.Text = "96170000001"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_Email.Text = mail : f.T_Mobile.Text = "96170000001"
        Assert.Contains("Entry Already Exists!", Ui.Click(f.Button1))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from email_library where Email=@p0", mail)))
        Assert.Contains(mail, Texts(f.DG, "EMAIL"))
        Ui.Pump(200) : Ui.Screenshot("/tmp/partj_email_library.png")
        CloseForm(f)
    End Sub

    ' J8: Setup > Helpers > SMS Reminders keeps the helper SMS types.
    <Fact>
    Public Sub J8_HelperSmsTypesAreAddedOnceAndNeedTypeAndBody()
        Dim home = Main()
        Ui.Click(home.SMSRemindersToolStripMenuItem)
        Dim f = Forms.Frm_Setup_Helpers_Reminders
        Assert.True(f.Visible)
        Dim type = Unique("Visa")
        f.T_SMS_Type.Text = type
        Assert.Contains("SMS Body can not be Empty", Ui.Click(f.Button1))
        f.T_SMS_Type.Text = type : f.T_SMS_Body.Text = "Your visa expires soon"
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.Button1))
        f.T_SMS_Type.Text = type : f.T_SMS_Body.Text = "again"
        Assert.Contains("SMS Type Already Exists!", Ui.Click(f.Button1))
        Assert.Equal("Your visa expires soon", Db.Scalar("select SMS_Body from Setup_Helpers_SMS_Type where SMS_Type=@p0", type).ToString)
        Assert.Contains(type, Texts(f.DG, "SMS_TYPE"))
        ' A failed update (a type too long for its column) shows the error, and the entry keeps its type.
        Dim row = Texts(f.DG, "SMS_TYPE").IndexOf(type)
        f.DG.ClearSelection() : f.DG.CurrentCell = f.DG(2, row) : f.DG.Rows(row).Selected = True
        Ui.Run(Sub() Raise(f.DG, "OnCellContentClick", New DataGridViewCellEventArgs(0, row)))
        f.T_SMS_Type.Text = type & New String("X"c, 50)
        Assert.Contains(Ui.Click(f.B_Update), Function(t) t.Contains("truncated"))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Setup_Helpers_SMS_Type where SMS_Type=@p0", type)))
        CloseForm(f)
    End Sub
End Class
