' Part A: start behind the licence gate (auto-login, hot fixes), the renewal screen, login by code, the
' home screen of each role and its counters, users, password, switch user / exit, layout templates,
' language, admin portal and the attendance report.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Reflection

Public Class PartATests
    Implements IDisposable

    ''' <summary>Each test leaves the start form closed, so the next start runs its checks again.</summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        CloseMain()
        Dim started = Application.OpenForms.OfType(Of POS.Frm_LOGO)().FirstOrDefault()
        If started IsNot Nothing Then Ui.Run(Sub() started.Close())
        Forms.Frm_License_Renewal.Hide()
    End Sub

#Region "Helpers"

    ''' <summary>
    ''' The picture a user without a photo points at (Frm_New_User: C:\Backoffice\Gallery\Empty.jpg), as the
    ''' program's machine has it. Mono's Image.FromFile reads a Windows path as a file name in the
    ''' working folder, and Image.Save writes it the same way.
    ''' </summary>
    Private Shared Sub EnsurePlaceholderPicture()
        Using bmp As New Drawing.Bitmap(8, 8)
            bmp.Save("C:\Backoffice\Gallery\Empty.jpg", Drawing.Imaging.ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>Closes the home screen as Switch User does (no exit prompt), so the next OpenMain loads it anew.</summary>
    Private Shared Sub CloseMain()
        Dim main = Application.OpenForms.OfType(Of POS.Frm_Main)().FirstOrDefault()
        If main Is Nothing Then Exit Sub
        main.Switch_User_Flag = 1
        Ui.Run(Sub() main.Close())
    End Sub

    Private Shared Function FreshMain(role As String, Optional user As String = "ADMIN") As POS.Frm_Main
        CloseMain()
        Return Ui.OpenMain(role, user)
    End Function

    ''' <summary>The Frm_LOGO that the program starts with, shown (it stops at the renewal screen).</summary>
    Private Shared Function StartedLogo() As POS.Frm_LOGO
        Dim started = Application.OpenForms.OfType(Of POS.Frm_LOGO)().FirstOrDefault()
        If started IsNot Nothing Then started.Close()
        Ui.Run(Sub() Forms.Frm_LOGO.Show())
        Forms.Frm_License_Renewal.Hide()
        Return Forms.Frm_LOGO
    End Function

    Private Shared Sub ClickGridCell(grid As DataGridView, column As Integer, row As Integer)
        grid.ClearSelection()
        grid.Rows(row).Selected = True
        grid.CurrentCell = grid.Item(column, row)
        Dim m = GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance)
        m.Invoke(grid, New Object() {New DataGridViewCellEventArgs(column, row)})
    End Sub

    Private Shared Function UserId(name As String) As String
        Return Db.Scalar("select ID from users where User_Name=@p0 and Delete_Flag='0'", name).ToString()
    End Function

#End Region

#Region "A1 start: auto-login after a restart, hot fixes"

    <Fact>
    Public Sub AutoRestart_LogsTheSavedUserIn_AndMarksTheRowRestarted_UnlessSkipped()
        Dim name = Unique("AUTO")
        StartAndLoginTests.CreateUser(name, "pw4auto", "Manager")
        CloseMain()
        Exec("update Auto_Restart set Restarted='1' where Restarted='0'")
        Exec("insert into Auto_Restart (Entry_Date,User_Name,Password,Restarted) values (@p0,@p1,'pw4auto','0')", Now, name)
        Dim logo = StartedLogo()

        ' Skip_Flag "1" (the near-expiry path) leaves the tick doing nothing.
        logo.Skip_Flag = "1"
        Ui.Run(Sub() logo.Timer1_Tick(Nothing, Nothing))
        Assert.Equal("0", Db.Scalar("select Restarted from Auto_Restart where User_Name=@p0", name).ToString().Trim())

        logo.Skip_Flag = "0"
        Ui.Run(Sub() logo.Timer1_Tick(Nothing, Nothing))
        Assert.True(Forms.Frm_Main.Visible)
        Assert.Equal(name, Forms.Frm_Login.T_USER.Text)
        Assert.Equal("1", Forms.Frm_Login.T_Access_Right.Text)
        Assert.Equal("1", Db.Scalar("select Restarted from Auto_Restart where User_Name=@p0", name).ToString().Trim())
        Assert.NotNull(Db.Scalar("select Restart_Date from Auto_Restart where User_Name=@p0", name))
        CloseMain()
    End Sub

    <Fact>
    Public Sub HotFix56_OnAnOlderTjsConfig_AddsTheUpdaterColumn_AndLogsEachStep()
        ' TJS_Config as it was before hot fix 56: no Application_Update_Location.
        Exec("drop table TJS_Config")
        Exec("CREATE TABLE TJS_Config (ID numeric(18,0) IDENTITY(1,1) NOT NULL, Allow_Discount_Per_Item nchar(10) NULL, Return_Order_Access nchar(10) NULL, Prices_TTC_Flag char(10) NULL, Move_CheckIN_Appt char(10) NULL, Default_Sales_Source nvarchar(50) NULL, Extra_Therapist char(10) NULL, Disable_Appointment_Service_List char(10) NULL, Sales_Archive_Query nvarchar(500) NULL, Service_Print_Count char(10) NULL, Invoice_Print_Count char(10) NULL, Dynamic_Print_Layouts char(10) NULL)")
        Exec("SET IDENTITY_INSERT TJS_Config ON; INSERT TJS_Config (ID, Allow_Discount_Per_Item, Return_Order_Access, Prices_TTC_Flag, Move_CheckIN_Appt, Default_Sales_Source, Extra_Therapist, Disable_Appointment_Service_List, Sales_Archive_Query, Service_Print_Count, Invoice_Print_Count, Dynamic_Print_Layouts) VALUES (2, '1', '1', '1', '0', 'Showroom', '0', '0', '', '1', '2', '0'); SET IDENTITY_INSERT TJS_Config OFF")
        Exec("delete from HF_LOG where HF_ID=56")
        Dim logo = StartedLogo()

        logo.Execute_HF_56()

        Assert.Equal("C:\Backoffice\Automated_Update\Automated_Update.exe", Db.Scalar("select Application_Update_Location from TJS_Config where ID=2").ToString())
        Dim log = Db.Query("select HF_SUB_ID, Status from HF_LOG where HF_ID=56 order by HF_SUB_ID")
        Assert.Equal("Ok", log.Select("HF_SUB_ID=1")(0)("Status").ToString())
        Assert.Equal("Ok", log.Select("HF_SUB_ID=2")(0)("Status").ToString())
        ' The License columns of the later steps already exist on this database: those steps fail and say so.
        Assert.Equal("FAILURE", log.Select("HF_SUB_ID=3")(0)("Status").ToString())

        ' Run again (as a restart at the same step would): the column exists, the ALTER step fails, the update still runs.
        logo.Execute_HF_56()
        Assert.Equal(1, Db.Query("select * from HF_LOG where HF_ID=56 and HF_SUB_ID=1 and Status='FAILURE'").Rows.Count)
        Assert.Equal(2, Db.Query("select * from HF_LOG where HF_ID=56 and HF_SUB_ID=2 and Status='Ok'").Rows.Count)
    End Sub

    <Fact>
    Public Sub HotFix69_OnADatabaseWithoutLayoutTemplates_CreatesTheThreeThemes_AndGivesUsersTemplateAndLanguage()
        Dim name = Unique("HF69")
        StartAndLoginTests.CreateUser(name, "x", "Cashier")
        Exec("drop table TJS_Layout_Config")
        Exec("update users set Layout_Template_ID=NULL, Default_Language=NULL where User_Name=@p0", name)
        Exec("delete from HF_LOG where HF_ID=69")
        Dim logo = StartedLogo()

        logo.Execute_HF_69()

        Dim themes = Db.Query("select ID, Template_Name from TJS_Layout_Config order by ID")
        Assert.Equal({"Traditional", "Lite", "Dark"}, themes.Rows.Cast(Of DataRow).Select(Function(r) r("Template_Name").ToString()).ToArray())
        Dim u = Db.Query("select Layout_Template_ID, Default_Language from users where User_Name=@p0", name).Rows(0)
        Assert.Equal("2", u("Layout_Template_ID").ToString())
        Assert.Equal("en", u("Default_Language").ToString())
        Dim log = Db.Query("select HF_SUB_ID, Status from HF_LOG where HF_ID=69")
        Assert.Equal("Ok", log.Select("HF_SUB_ID=1")(0)("Status").ToString())
        Assert.Equal("Failure", log.Select("HF_SUB_ID=2")(0)("Status").ToString()) ' Users already has the column
        Assert.Equal("Ok", log.Select("HF_SUB_ID=4")(0)("Status").ToString())

        ' A second run finds the themes there and inserts none.
        logo.Execute_HF_69()
        Assert.Equal(3, CInt(Db.Scalar("select count(*) from TJS_Layout_Config")))
    End Sub

#End Region

#Region "A2 licence renewal"

    <Fact>
    Public Sub Renewal_RefusesMissingAndWrongKeys_AndAWrongAdminCode_LeavingLicenceUntouched()
        Dim before = CInt(Db.Scalar("select count(*) from License"))
        StartedLogo()
        Dim renewal = Forms.Frm_License_Renewal
        Ui.Run(Sub() renewal.Show())
        Assert.True(renewal.Visible)
        Assert.Equal("Counter1", renewal.T_Counter.Text)
        Ui.Click(renewal.B_Renew)

        renewal.T_Key1.Text = ""
        renewal.T_Key2.Text = "anything"
        Assert.Contains("Key1 is mandatory", Ui.Click(renewal.B_Save))
        renewal.T_Key1.Text = "not-a-key"
        renewal.T_Key2.Text = ""
        Assert.Contains("Key2 is mandatory", Ui.Click(renewal.B_Save))
        renewal.T_Key2.Text = "not-a-key-either"
        Assert.Contains("Incorrect Key Provided", Ui.Click(renewal.B_Save))
        renewal.T_Pass.Text = "guess"
        Assert.Contains("Invalid Admin Code", Ui.Click(renewal.Button1))

        Assert.Equal(before, CInt(Db.Scalar("select count(*) from License")))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from License where License_Key is not null or License_Key2 is not null")))
        Assert.True(renewal.Visible)
        renewal.Hide()
    End Sub

#End Region

#Region "A3 login by personal code"

    <Fact>
    Public Sub LoginByCode_OpensMainForLevelsTheCodeRouteAllows_AndRefusesAnUnknownCode()
        Dim mgr = Unique("CODEM")
        Dim rec = Unique("CODER")
        Dim mgrCode = Unique("M")
        Dim recCode = Unique("R")
        For Each u In {(mgr, mgrCode, "Manager"), (rec, recCode, "Receptionist")}
            Using f As New POS.Frm_New_User()
                f.Receiver = "New" ' as File > New User sets it
                Dim said = Ui.Run(Sub()
                           f.Show()
                           f.T_User.Text = u.Item1
                           f.T_Password.Text = "pw"
                           f.CB_Access_Right.Text = u.Item3
                           f.T_Code.Text = u.Item2
                           f.B_Save.PerformClick()
                       End Sub)
                Assert.True(1 = Db.Query("select * from users where User_Name=@p0", u.Item1).Rows.Count, String.Join(";", said) & " vis=" & f.B_Save.Visible)
            End Using
        Next
        CloseMain()
        Dim login = Forms.Frm_Login

        ' Unknown code: refused, nothing opens.
        Ui.Run(Sub()
                   login.Show()
                   login.T_Code.Text = "NO-SUCH-CODE"
                   login.B_OK.PerformClick()
               End Sub)
        Assert.False(Application.OpenForms.OfType(Of POS.Frm_Main)().Any(Function(m) m.Visible))

        ' A receptionist (level 3) may use a password but not a code.
        Ui.Run(Sub()
                   login.T_Code.Text = recCode
                   login.B_OK.PerformClick()
               End Sub)
        Assert.False(Application.OpenForms.OfType(Of POS.Frm_Main)().Any(Function(m) m.Visible))

        Ui.Run(Sub()
                   login.T_Code.Text = mgrCode
                   login.B_OK.PerformClick()
               End Sub)
        Assert.True(Forms.Frm_Main.Visible, String.Join("; ", Ui.Messages) & " code=" & mgrCode & " rows=" & Db.Query("select * from users where Code=@p0", mgrCode).Rows.Count & " users=" & String.Join(",", Db.Query("select User_Name, Code from users where User_Name like 'CODE%'").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString() & ":" & r(1).ToString())))
        Assert.Equal(mgr, login.T_USER.Text)
        Assert.Equal("1", login.T_Access_Right.Text)
        login.T_Code.Text = ""
        CloseMain()
    End Sub

#End Region

#Region "A4 home screen"

    <Fact>
    Public Sub HomeScreen_ShowsEachRoleItsMenus()
        Dim main = FreshMain("0")
        Assert.False(main.MI_Manager_Report.Available)
        Assert.False(main.MI_New_User.Available)
        Assert.False(main.MI_Setup.Available)
        Assert.False(main.B_Send_SMS.Enabled)
        Assert.False(main.MI_Admin_Portal.Available)
        Assert.True(main.MI_Operations.Available)

        main = FreshMain("10")
        Assert.False(main.MI_Operations.Available)
        Assert.False(main.MI_Reports.Available)

        main = FreshMain("3")
        Assert.False(main.B_New_Appointment.Visible)
        Assert.False(main.MI_Admin_Portal.Available)
        Assert.True(main.MI_New_User.Available)

        main = FreshMain("4")
        Assert.False(main.MI_Reports.Available)
        Assert.False(main.MI_User_Maintenance.Available)
        Assert.True(main.MI_Setup.Available)

        main = FreshMain("5")
        Assert.False(main.MI_Operations.Available)
        Assert.False(main.MI_Setup_Exchange_Rate.Available)
        Assert.True(main.MI_Setup.Available)

        main = FreshMain("2")
        Assert.True(main.MI_Admin_Portal.Available)
        Assert.True(main.BP_Dashboard.Visible)
        Assert.True(main.MI_User_Maintenance.Available)
        Assert.False(main.MI_Maintenance.Available)

        main = FreshMain("2", "SUPPORT")
        Assert.True(main.MI_Maintenance.Available)
        CloseMain()
    End Sub

    <Fact>
    Public Sub HomeScreen_LoadsToItsEnd_AndRefreshRecountsBirthdaysMinimumQuantityAndTherapistSessions()
        CloseMain()
        Forms.Frm_Login.T_USER.Text = "ADMIN"
        Forms.Frm_Login.T_Access_Right.Text = "2"
        Forms.Frm_Main.Default_Language = "en"
        Forms.Frm_Main.Layout_Template_ID = "2"
        Dim shown = Ui.Run(Sub() Forms.Frm_Main.Show())
        Dim main = Forms.Frm_Main
        ' The settings of TJS_Config are the last reads of the load: it ran to its end.
        Assert.Equal(Db.Scalar("select Invoice_Print_Count from TJS_Config").ToString().Trim(), main.Invoice_Print_Count)
        Assert.Equal(Db.Scalar("select Default_Sales_Source from TJS_Config").ToString().Trim(), main.Default_Sales_Source)
        Assert.Equal("0", main.Multiple_Select_Inventory)
        Assert.Equal("Lite", main.CB_Template.Text)
        Dim dayOpen = CInt(Db.Scalar("select count(*) from operation_day where status='0'")) > 0
        If Not dayOpen Then
            Assert.Contains(shown, Function(m) m.Contains("Start Day is not Executed Yet"))
            Assert.False(main.P1.Enabled)
        End If
        Assert.StartsWith("Birthday: ", main.L_General_1.Text)
        Assert.StartsWith("Minimum Qty: ", main.L_General_2.Text)
        Assert.StartsWith("Pending Tasks: ", main.L_General_3.Text)
        Assert.StartsWith("Pending SMS: ", main.L_Pending_SMS.Text)
        Assert.StartsWith("Today's Appts: ", main.L_Appt_All.Text)

        Dim birthdays = CInt(main.L_General_1.Text.Split(":"c)(1))
        Dim belowMin = CInt(main.L_General_2.Text.Split(":"c)(1))
        Dim bdayName = Unique("BDAY")
        ' Client IDs 0, 1 and -1 are the program's own accounts, which the count leaves out.
        Exec("insert into Clients (Name,Mobile,Delete_Flag,bday_flag) values (@p0,'70000000','0','0')", Unique("PLAIN"))
        Exec("insert into Clients (Name,Mobile,Delete_Flag,bday_flag,bday_date) values (@p0,'70000001','0','1',@p1)", bdayName, New Date(1990, Today.Month, 1).AddDays(Today.Day - 1))
        Exec("insert into Stock (Barcode,Description,QTY,Min_Qty,delete_Flag) values (@p0,'below minimum',1,5,'0')", Unique("B"))
        Exec("insert into Stock (Barcode,Description,QTY,Min_Qty,delete_Flag) values (@p0,'no minimum',-3,0,'0')", Unique("B"))

        ' Two services a therapist gave today, on one order; a second order opened at the same moment
        ' (another counter); one of the two services returned today.
        Dim therapist = Unique("THER")
        Exec("insert into Setup_Therapists (Therapist,delete_flag) values (@p0,'0')", therapist)
        Dim therapistId = Db.Scalar("select max(ID) from Setup_Therapists where Therapist=@p0", therapist)
        Dim orderTime = Now
        Dim invoice = CInt(Db.Scalar("select isnull(max(I_ID),0)+1 from Order_Main"))
        Exec("insert into Order_Main (O_ID,I_ID,O_Date,delete_flag) values (1,@p1,@p0,'0'),(2,@p2,@p0,'0')", orderTime, invoice, invoice + 1)
        Exec("insert into Order_Details (O_ID,O_Date,Therapist_Id,delete_flag) values (1,@p0,@p1,'0')", orderTime, therapistId)
        Exec("insert into Order_Details (O_ID,O_Date,Therapist_Id,delete_flag) values (1,@p0,@p1,'0')", orderTime, therapistId)
        Dim rn = CInt(Db.Scalar("select isnull(max(return_number),0)+1 from Order_return"))
        Exec("insert into Order_return (return_number,Invoice_Number,Entry_Date) values (@p0,@p1,@p2)", rn, invoice, Now)
        Exec("insert into Order_return_details (return_number,Invoice_Number,Entry_Date,OD_ID,delete_flag) values (@p0,@p1,@p2,@p3,'0')", rn, invoice, Now, Db.Scalar("select max(ID) from Order_Details where Therapist_Id=@p0", therapistId))

        Ui.Click(main.BP_Refresh)

        Assert.Equal("Birthday: " & (birthdays + 1), main.L_General_1.Text)
        Assert.Equal("Minimum Qty: " & (belowMin + 1), main.L_General_2.Text)
        Dim sessions = CType(main.DG_Therapist_Summary.DataSource, DataTable).Select("Therapist='" & therapist & "'")
        ' The two sessions once each, and the returned line once (returns are added to the count).
        Assert.Equal(3, CInt(sessions(0)("Total Sessions")))
        Ui.Pump(300) : Ui.Screenshot("/tmp/parta_home.png")
        CloseMain()
    End Sub

    <Fact>
    Public Sub HomeScreen_Refresh_AfterTheDayEndedAtAnotherCounter_ShowsNoDay_AndStartDayOpensANewOne()
        Dim main = FreshMain("2")
        If main.DAY_FLAG <> 1 Then Ui.Click(main.MI_Start_Day)
        ' Another counter ends the day.
        Exec("update operation_Shift set status='1' where status='0'")
        Exec("update operation_day set status='1' where status='0'")
        Assert.Contains(Ui.Click(main.BP_Refresh), Function(m) m.Contains("Start Day is not Executed Yet"))
        Assert.Equal("", main.T_Operation_Day.Text)
        Assert.Equal(0, main.DAY_FLAG)
        ' Start Day now starts the next day, rather than opening End Of Day for the ended one.
        Assert.Contains("Start DAY Successfully Done!", Ui.Click(main.MI_Start_Day))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from operation_day where status='0'")))
        CloseMain()
    End Sub

#End Region

#Region "A5-A7 users and password"

    <Fact>
    Public Sub NewUser_WithACapturedPhoto_IsSavedWithItsPicture_AndMandatoryAndDuplicateNamesAreRefused()
        Dim main = FreshMain("2")
        Ui.Click(main.MI_New_User)
        Dim f = Forms.Frm_New_User
        Assert.True(f.B_Save.Visible)
        Assert.Equal("123", f.T_Password.Text)

        f.T_User.Text = ""
        Assert.Contains(" User Name and Password are mandatory", Ui.Click(f.B_Save))

        ' The camera screen (a stand-in frame) hands its picture back to this form.
        Ui.Click(f.BP_Capture_Image)
        Dim cam = Forms.Frm_Capture_Image
        Assert.Equal("User", cam.Receiver)
        Ui.Pump(300) : Ui.Screenshot("/tmp/parta_camera.png")
        Ui.Click(cam.B_Capture)
        Assert.False(cam.Visible)
        Assert.StartsWith("Capture_", f.File_Name)
        Assert.True(File.Exists(f.Directory), f.Directory)
        Dim photoSize = f.PB_Gallery1.BackgroundImage.Size

        Dim name = Unique("PHOTO")
        f.T_User.Text = name
        f.T_Password.Text = "pw5"
        f.CB_Access_Right.Text = "Shift Leader"
        f.T_Code.Text = ""
        f.T_Phone_Number.Text = "03123456"
        Dim fileName = f.File_Name
        Ui.Pump(300) : Ui.Screenshot("/tmp/parta_newuser.png")
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Save))

        Dim row = Db.Query("select * from users where User_Name=@p0", name).Rows(0)
        Assert.Equal("5", row("Access_Right").ToString())
        Assert.Equal("03123456", row("Mobile").ToString())
        Assert.Equal(POS.Security1.encryptString("pw5"), row("Password").ToString())
        Assert.Equal(fileName, row("Image_File_Name").ToString())
        Dim stored = row("Image_File_Directory").ToString()
        Assert.Equal("/tmp/pos/users/" & row("ID").ToString() & "\" & fileName, stored)
        ' The compressed copy is written to that path; GDI+ under Mono takes the "\" in it as part
        ' of the file name, file APIs (MONO_IOMAP) as a folder: either way the picture is there.
        Dim literal = "/tmp/pos/users/" & row("ID").ToString() & "\" & fileName
        Assert.True(File.Exists(stored) OrElse File.Exists(literal) OrElse Directory.GetFiles("/tmp/pos/users").Contains(literal), stored)

        ' The same name again (any case) is refused.
        Ui.Click(main.MI_New_User)
        f = Forms.Frm_New_User
        f.T_User.Text = name.ToLower()
        f.T_Password.Text = "other"
        Ui.Click(f.B_Save)
        Assert.True(f.L_User_Exist.Visible, "duplicate name not flagged")
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from users where User_Name=@p0", name)))
        f.Close()

        ' Reopened from User Maintenance, the user shows the stored photo; a user without one, the blank placeholder.
        EnsurePlaceholderPicture()
        Dim plain = Unique("NOPIC")
        StartAndLoginTests.CreateUser(plain, "x", "Cashier")
        For Each shown In {Tuple.Create(name, photoSize), Tuple.Create(plain, New Drawing.Size(8, 8))}
            Ui.Click(main.MI_User_Maintenance)
            Dim list = Forms.Frm_User_Maintenance
            Ui.Run(Sub() ClickGridCell(list.DG, 0, list.DG.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = shown.Item1).Index))
            Assert.Equal(shown.Item2, Forms.Frm_New_User.PB_Gallery1.BackgroundImage.Size)
            ' Saved again without picking a new photo (the upload dialog cancelled), the user keeps the stored one.
            If shown.Item1 = name Then
                RunClosingDialogs(Sub() Forms.Frm_New_User.BP_Upload_Image.PerformClick())
                Assert.Contains("Entry succeffuly Saved", Ui.Click(Forms.Frm_New_User.B_Update))
            End If
            Forms.Frm_New_User.Close()
        Next
        Assert.Equal(stored, Db.Scalar("select Image_File_Directory from users where User_Name=@p0", name).ToString())
        CloseMain()
    End Sub

    <Fact>
    Public Sub UserMaintenance_OpensTheUser_UpdatesItsRoleAndCode_ThenDeletesIt()
        EnsurePlaceholderPicture()
        Dim name = Unique("MAINT")
        StartAndLoginTests.CreateUser(name, "pw6", "Cashier")
        Dim main = FreshMain("2")
        Ui.Click(main.MI_User_Maintenance)
        Dim list = Forms.Frm_User_Maintenance
        Dim rowIndex = list.DG.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = name).Index
        Assert.Equal("Cashier", list.DG.Item(2, rowIndex).Value.ToString())
        Ui.Run(Sub() ClickGridCell(list.DG, 0, rowIndex))

        Dim f = Forms.Frm_New_User
        Assert.True(f.Visible)
        Assert.True(f.B_Update.Visible)
        Assert.False(f.T_User.Enabled)
        Assert.Equal(name, f.T_User.Text)
        Assert.Equal("pw6", f.T_Password.Text) ' shown decrypted
        f.CB_Access_Right.Text = "Manager"
        f.T_Code.Text = "C" & name
        Assert.Contains("Entry succeffuly Saved", Ui.Click(f.B_Update))
        Dim row = Db.Query("select * from users where User_Name=@p0", name).Rows(0)
        Assert.Equal("1", row("Access_Right").ToString())
        Assert.Equal("C" & name, row("Code").ToString())
        Assert.Equal(POS.Security1.encryptString("pw6"), row("Password").ToString())

        Ui.Click(main.MI_User_Maintenance)
        list = Forms.Frm_User_Maintenance
        rowIndex = list.DG.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(1).Value) = name).Index
        Assert.Equal("Manager", list.DG.Item(2, rowIndex).Value.ToString())
        Ui.Run(Sub() ClickGridCell(list.DG, 0, rowIndex))
        f = Forms.Frm_New_User
        Ui.Answers.Enqueue(DialogResult.No)
        Ui.Click(f.B_Delete)
        Assert.Equal("0", Db.Scalar("select Delete_Flag from users where User_Name=@p0", name).ToString().Trim())
        Assert.Contains("User Successfully Deleted", Ui.Click(f.B_Delete))
        Assert.Equal("1", Db.Scalar("select Delete_Flag from users where User_Name=@p0", name).ToString().Trim())
        Assert.Equal("ADMIN", Db.Scalar("select Delete_User from users where User_Name=@p0", name).ToString())
        CloseMain()
    End Sub

    <Fact>
    Public Sub ChangePassword_RefusesAWrongOldOrUnconfirmedPassword_ThenTheNewOneLogsIn()
        Dim name = Unique("PWD")
        StartAndLoginTests.CreateUser(name, "old7", "Manager")
        Dim main = FreshMain("1", name)
        Ui.Click(main.ChangePasswordToolStripMenuItem)
        Dim f = Forms.Frm_Password_Change
        Assert.Equal(name, f.tx_user.Text)

        f.T_Old.Text = "wrong" : f.T_New.Text = "new7" : f.T_Confirm.Text = "new7"
        Assert.Contains("Incorrect Password!", Ui.Click(f.bt_ok))
        f.T_Old.Text = "old7" : f.T_New.Text = "new7" : f.T_Confirm.Text = "new8"
        Assert.Contains("New Password is different form the Confirmed one ", Ui.Click(f.bt_ok))
        Assert.Equal("old7", f.T_Old.Text)
        Assert.Equal(POS.Security1.encryptString("old7"), Db.Scalar("select Password from users where User_Name=@p0", name).ToString())

        f.T_Old.Text = "old7" : f.T_New.Text = "new7" : f.T_Confirm.Text = "new7"
        Assert.Contains("Password Succesfully Changed!", Ui.Click(f.bt_ok))
        Assert.Equal(POS.Security1.encryptString("new7"), Db.Scalar("select Password from users where User_Name=@p0", name).ToString())
        CloseMain()

        Dim login = Forms.Frm_Login
        Ui.Run(Sub()
                   login.Show()
                   login.T_Code.Text = ""
                   login.T_USER.Text = name
                   login.t_password.Text = "new7"
                   login.B_OK.PerformClick()
               End Sub)
        Assert.True(Forms.Frm_Main.Visible)
        CloseMain()
    End Sub

#End Region

#Region "A8, A10, A11 switch user, exit, templates, language"

    <Fact>
    Public Sub SwitchUser_ReturnsToAnEmptyLogin_AndExitSavesTheChosenLanguageAndTemplate()
        Dim name = Unique("EXIT")
        StartAndLoginTests.CreateUser(name, "pw8", "Admin")
        Dim main = FreshMain("2", name)
        Forms.Frm_Login.t_password.Text = "typed"
        Ui.Click(main.SwitchUserToolStripMenuItem)
        Assert.False(main.Visible)
        Assert.True(Forms.Frm_Login.Visible)
        Assert.Equal("", Forms.Frm_Login.T_USER.Text)
        Assert.Equal("", Forms.Frm_Login.t_password.Text)

        main = Ui.OpenMain("2", name)
        ' A11: the File menu switches to French.
        Ui.Click(main.FrenchToolStripMenuItem)
        Assert.Equal("fr", main.Default_Language)
        Assert.Equal("Fichier", main.FileToolStripMenuItem.Text)
        ' A10: the Dark template is chosen and applied.
        Ui.Run(Sub() main.CB_Template.SelectedIndex = main.CB_Template.FindStringExact("Dark"))
        Assert.Equal("3", main.Layout_Template_ID)
        Assert.Equal(Drawing.ColorTranslator.FromHtml("#808080").ToArgb(), main.BackColor.ToArgb())

        ' Log Out asks first: No keeps the screen open.
        Ui.Answers.Enqueue(DialogResult.No)
        Dim asked = Ui.Click(main.LogOutToolStripMenuItem)
        Assert.Contains("Are you Sure you want to exit?", asked)
        Assert.True(main.Visible)
        Assert.Equal("en", Db.Scalar("select Default_Language from users where User_Name=@p0", name).ToString())

        Ui.Click(main.LogOutToolStripMenuItem)
        Assert.False(main.Visible)
        Dim u = Db.Query("select Default_Language, Layout_Template_ID from users where User_Name=@p0", name).Rows(0)
        Assert.Equal("fr", u("Default_Language").ToString())
        Assert.Equal("3", u("Layout_Template_ID").ToString())
        Forms.Frm_Main.Default_Language = "en"
    End Sub

    <Fact>
    Public Sub AdminLayoutCustomization_SavesANewTemplate_EditsIt_AndDeletesIt_AsTheHomeTemplateListShows()
        Dim main = FreshMain("2")
        Ui.Click(main.AdminLayoutCustomizationToolStripMenuItem)
        Dim f = Forms.Frm_Admin_Layout_Customization
        Assert.True(f.Visible)
        Assert.Equal("Lite", f.CB_Template.Text)
        Assert.Equal("Lite", f.T_Template_Name.Text)
        Assert.Equal("Arial", f.CB_Bts_CB_Font.Text)
        Assert.Equal(8D, f.N_Bts_CB_Font_Size.Value)
        Assert.Equal("ff888888", CStr(f.BP_Bts_CB_BackColor.Tag))

        f.T_Template_Name.Text = ""
        Assert.Contains("Template Name and Fonts are mandatory", Ui.Click(f.B_Save_New))

        Dim name = Unique("Theme")
        f.T_Template_Name.Text = name
        f.N_Bts_CB_Font_Size.Value = 12
        f.CB_Bts_CB_Bold.Checked = True
        f.BP_Frm_BackColor.Tag = "ff102030"
        Assert.Contains("Template Successfully Saved", Ui.Click(f.B_Save_New))
        Dim row = Db.Query("select * from TJS_Layout_Config where Template_Name=@p0", name).Rows(0)
        Assert.Equal("12", row("Bts_CB_Font_Size").ToString().Trim())
        Assert.Equal("1", row("Bts_CB_Bold").ToString().Trim())
        Assert.Equal("ff102030", row("Frm_BackColor").ToString())
        Assert.Equal("Arial", row("T_Font").ToString())
        Assert.Equal("0", row("Delete_Flag").ToString().Trim())
        Assert.Equal("ADMIN", row("Created_By").ToString())
        Assert.Equal(name, f.CB_Template.Text)
        Assert.True(main.CB_Template.FindStringExact(name) >= 0)
        Assert.Equal("2", main.Layout_Template_ID)

        f.CB_M_Italic.Checked = True
        f.T_Template_Name.Text = name & "X"
        Ui.Click(f.B_Save)
        row = Db.Query("select * from TJS_Layout_Config where ID=@p0", row("ID")).Rows(0)
        Assert.Equal(name & "X", row("Template_Name").ToString())
        Assert.Equal("1", row("M_Italic").ToString().Trim())

        ' The home screen applies the new template when it is picked.
        Ui.Run(Sub() main.CB_Template.SelectedIndex = main.CB_Template.FindStringExact(name & "X"))
        Assert.Equal(Drawing.Color.FromArgb(&HFF102030).ToArgb(), main.BackColor.ToArgb())
        Ui.Run(Sub() main.CB_Template.SelectedIndex = main.CB_Template.FindStringExact("Lite"))

        f.CB_Template.SelectedIndex = f.CB_Template.FindStringExact(name & "X")
        Ui.Click(f.B_Delete)
        Assert.Equal("1", Db.Scalar("select Delete_Flag from TJS_Layout_Config where ID=@p0", row("ID")).ToString().Trim())
        Assert.Equal(-1, main.CB_Template.FindStringExact(name & "X"))
        Ui.Pump(300) : Ui.Screenshot("/tmp/parta_layout.png")
        f.Close()
        CloseMain()
    End Sub

#End Region

#Region "A9 admin portal, A12 attendance"

    <Fact>
    Public Sub AdminPortal_WritesItsSettingsToTjsConfig_WhichTheHomeScreenReads()
        Dim main = FreshMain("2")
        Dim oldCount = main.Invoice_Print_Count
        Ui.Click(main.MI_Admin_Portal)
        Dim f = Forms.Frm_Admin_Portal
        Assert.Equal(oldCount, f.T_Invoice_Print_Count.Text)
        f.T_Invoice_Print_Count.Text = "3"
        Assert.Contains("Updated Successfully", Ui.Click(f.B_Invoice_Print_Count))
        Assert.Equal("3", Db.Scalar("select Invoice_Print_Count from TJS_Config").ToString().Trim())
        Assert.Equal("3", main.Invoice_Print_Count)
        f.CB_Dynamic_Print_out.Checked = True
        Ui.Click(f.B_Update_Dynamic_Print_Layout)
        Assert.Equal("1", Db.Scalar("select Dynamic_Print_Layouts from TJS_Config").ToString().Trim())

        ' A fresh home screen reads them back.
        main = FreshMain("2")
        Assert.Equal("3", main.Invoice_Print_Count)
        Assert.Equal("1", main.Dynamic_Print_Layouts)
        ' With no update location (NULL) the settings read after it still load.
        Dim location = Db.Scalar("select Application_Update_Location from TJS_Config")
        Exec("update TJS_Config set Application_Update_Location=NULL, Invoice_Print_Count='4'")
        main = FreshMain("2")
        Assert.Equal("", main.Application_Update_Location)
        Assert.Equal("4", main.Invoice_Print_Count)
        Exec("update TJS_Config set Application_Update_Location=@p0", location)
        Exec("update TJS_Config set Invoice_Print_Count=@p0, Dynamic_Print_Layouts='0'", oldCount)
        Forms.Frm_Admin_Portal.Close()
        CloseMain()
    End Sub

    <Fact>
    Public Sub AttendanceReport_TotalsTheHoursOfTheChosenUserOnly_AndNeedsAUser()
        EnsurePlaceholderPicture()
        Dim a = Unique("ATTA")
        Dim b = Unique("ATTB")
        StartAndLoginTests.CreateUser(a, "x", "Cashier")
        StartAndLoginTests.CreateUser(b, "x", "Cashier")
        Dim day = New Date(2030, 3, 1).AddDays(CInt(DateTime.Now.TimeOfDay.TotalMinutes))
        Dim ins = "insert into Attendance_Log (U_ID,Operation_Day,Status,Check_In_Date,Check_Out_Date) values (@p0,@p1,'Check Out',@p2,@p3)"
        Exec(ins, UserId(a), day, day.AddHours(8), day.AddHours(15.5))       ' 7.5 h
        Exec(ins, UserId(a), day.AddDays(1), day.AddDays(1).AddHours(9), day.AddDays(1).AddHours(11)) ' 2 h
        Exec(ins, UserId(b), day, day.AddHours(8), day.AddHours(18))          ' 10 h, another user
        Exec("insert into Attendance_Log (U_ID,Operation_Day,Status,Check_In_Date) values (@p0,@p1,'Check In',@p2)", UserId(a), day.AddDays(1), day.AddDays(1).AddHours(12))

        Dim main = FreshMain("2")
        Assert.True(main.MI_Attendance.Available)
        Ui.Click(main.AttendanceReportPerUserToolStripMenuItem)
        Dim f = Forms.Frm_Reports_Attendance_Log
        Assert.Contains(a, f.CB_Users.Items.Cast(Of Object).Select(Function(o) o.ToString()))

        Assert.Contains("User selection is mandatory", Ui.Click(f.Button1))

        f.CB_Users.Text = a
        f.DTP_From.Value = day
        f.DTP_TO.Value = day.AddDays(1)
        Ui.Click(f.Button1)
        Assert.True(2 = f.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow), f.DTP_From.Text & " " & f.DTP_TO.Text & " " & f.CB_Users.Text & " " & Db.Query("select * from Attendance_Log where U_ID=@p0", UserId(a)).Rows.Count & " rc=" & f.DG.RowCount & " total=" & f.T_Total.Text & " ds=" & If(f.DG.DataSource Is Nothing, "null", CType(f.DG.DataSource, DataTable).Rows.Count.ToString()) & " q=" & Db.Query("select count(*) from Attendance_Log where Operation_Day between @p0 and @p1 and status='Check Out' and U_ID=@p2", f.DTP_From.Text & " 00:00:00 AM", f.DTP_TO.Text & " 11:59:59 PM", UserId(a)).Rows(0)(0).ToString())
        Assert.Equal("9.5", f.T_Total.Text)
        Ui.Pump(300) : Ui.Screenshot("/tmp/parta_attendance.png")
        f.Close()
        CloseMain()
    End Sub

    ' A13: the attendance screen makes the day's rows when it first opens; a user added after that checks in by
    ' fingerprint (after another user's scan) and the check-in is recorded.
    <Fact>
    Public Sub Attendance_AUserAddedAfterTheDaysRowsChecksInByFingerprint()
        EnsurePlaceholderPicture()
        Dim early = Unique("ATTE")
        Dim late = Unique("ATTL")
        StartAndLoginTests.CreateUser(early, "x", "Cashier")
        Dim main = FreshMain("2")
        If Not main.P1.Enabled Then Ui.Click(main.MI_Start_Day)
        Dim f = Forms.Frm_Operations_Attendance_Log
        Ui.Run(Sub() f.Show())
        ' A day whose rows were made earlier (a test run again) gets the first user's row as the screen makes it.
        If CInt(Db.Scalar("select count(*) from Attendance_Log where U_ID=@p0", UserId(early))) = 0 Then
            Exec("insert into Attendance_Log (Operation_Day,U_ID,Status) values (@p0,@p1,'N/A')", f.T_Operation_Day.Text, UserId(early))
        End If
        StartAndLoginTests.CreateUser(late, "x", "Cashier")
        Dim finger = Function(name As String)
                         Dim bytes = Enumerable.Range(0, 64).Select(Function(i) CByte((i * 11 + CInt(UserId(name))) Mod 256)).ToArray()
                         Dim stored = BitConverter.GetBytes(bytes.Length).Concat(bytes).ToArray()
                         Exec("update users set ThumbImp=@p0 where ID=@p1", stored, UserId(name))
                         Return New DPFP.Sample(New IO.MemoryStream(stored))
                     End Function
        Dim earlyFinger = finger(early), lateFinger = finger(late)

        Ui.Click(f.BP_Finger_Print)
        Ui.Run(Sub() f.OnComplete(Nothing, "", earlyFinger))
        Assert.True(f.P_Check.Visible)
        Ui.Run(Sub() f.OnComplete(Nothing, "", lateFinger))
        Assert.Equal("WELCOME " & late, f.L_Welcome.Text)
        Ui.Click(f.B_Check_In)
        Assert.False(f.Visible)
        Assert.Equal("Check In", Db.Scalar("select Status from Attendance_Log where U_ID=@p0 order by ID desc", UserId(late)))
        CloseMain()
    End Sub

#End Region

#Region "Sale screen"

    <Fact>
    Public Sub Sale_ABoxChosenOnThePiecesOrBoxesScreen_WhenTheServerIsOutOfReach_SaysTheOperationFailed()
        Dim client = Unique("A71C"), token = Unique("A71T")
        Exec("insert into Clients (Name,Mobile,Email,address,Code,Remarks,Fidelity_Discount,Account_Balance,Sessions,Delete_Flag,Room,MOF) values (@p0,'70123456','','','','',0,0,0,'0','','')", client)
        For Each item In {Tuple.Create(" bag", "pc", 1), Tuple.Create(" box", "box", 12)}
            Exec("insert into Stock (Barcode,Description,Category,QTY,delete_Flag,Entry_Date,Cost_Price_USD,Cost_Price_LBP,Cost_Price_EUR,Cost_Price_Additional,Selling_Price_USd,Selling_Price_LBP,Selling_Price_EUR,Warehouse,CT_ID,UOM,QTY_PACK,Expiry_Flag,Sale_Discount,General1,General2,General3,General4,Choice,Choice2,Brand) " &
                 "values (@p0,@p0,'General',10,'0',getdate(),1,0,0,0,2,0,0,'Main',0,@p1,@p2,'0',0,'','','','','','','')", token & item.Item1, item.Item2, item.Item3)
        Next
        Dim main = FreshMain("2")
        If Not main.P1.Enabled Then Ui.Click(main.MI_Start_Day)
        Ui.Click(main.B_Sales_New)
        Dim f = Forms.Frm_Operations_New
        Ui.Click(f.BP_Load_Supplier)
        Ui.PickInLookUp(client)
        Ui.Run(Sub()
                   f.T_Description.Text = token
                   f.B_Search.PerformClick()
               End Sub)
        Dim box = f.DG_Main.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(6).Value.ToString.EndsWith("box")).Index
        Ui.Run(Sub()
                   f.DG_Main.ClearSelection()
                   f.DG_Main.Rows(box).Selected = True
                   Ui.Raise(f, "DG_Main_CellContentClick", f.DG_Main, New DataGridViewCellEventArgs(0, box))
               End Sub)

        ' The server goes out of reach before the choice is made.
        Dim reachable = f.con.ConnectionString, outOfReach = "Data Source=127.0.0.1,1;Initial Catalog=POS;User ID=sa;Password=pos;Encrypt=False;Connect Timeout=3"
        f.con.ConnectionString = outOfReach
        Assert.Contains("Operation Failed.", Ui.Click(Forms.Frm_Operations_PC_BOX_Decision.B_Select))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Order_Details where O_ID=@p0 and O_Date=@p1", f.O_ID, CDate(f.Entry_date))))
        ' A bag sold while the server answers, then picked again once it is out of reach.
        Dim pickBag = Function(connection As String) Ui.Run(Sub()
                                                                 f.con.ConnectionString = reachable
                                                                 f.T_Description.Text = token
                                                                 f.B_Search.PerformClick()
                                                                 Dim bag = f.DG_Main.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(6).Value.ToString.EndsWith("bag")).Index
                                                                 f.DG_Main.ClearSelection()
                                                                 f.DG_Main.Rows(bag).Selected = True
                                                                 f.con.ConnectionString = connection
                                                                 Ui.Raise(f, "DG_Main_CellContentClick", f.DG_Main, New DataGridViewCellEventArgs(0, bag))
                                                             End Sub)
        pickBag(reachable)
        Assert.Contains("Operation Failed.", pickBag(outOfReach))
        Ui.Run(Sub() f.Dispose())
        CloseMain()
    End Sub

#End Region

End Class
