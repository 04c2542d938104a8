' Part L: the backup when the main window closes, restoring from a backup folder, importing other contacts
' from CSV, retrieving deleted orders, compressing images, downloading the latest version, the support
' console (DRASATEC_Maintenance), About, Calculator / NotePad and refreshing the home counters.
Imports System.Data.SqlClient
Imports System.Reflection

Public Class PartLTests

#Region "Helpers"

    Private Shared Sub Shot(name As String)
        IO.Directory.CreateDirectory("/tmp/partl")
        Ui.Screenshot("/tmp/partl/" & name & ".png")
    End Sub

    Private Shared Sub Raise(form As Object, handler As String, ParamArray args() As Object)
        Try
            form.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance).Invoke(form, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

    Private Shared Function Scratch(name As String) As String
        Dim d = IO.Path.Combine(IO.Path.GetTempPath(), Unique("partl_" & name)) & IO.Path.DirectorySeparatorChar
        IO.Directory.CreateDirectory(d)
        Return d
    End Function

    ''' <summary>The folder where the SQL stand-in keeps the program's database (POS.db, POS.db-wal).</summary>
    Private Shared Function DatabaseFolder() As String
        Dim beside = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../db")) & "/"
        If IO.File.Exists(beside & "POS.db") Then Return beside
        Return "/tmp/pos/db/"
    End Function

    ''' <summary>Runs an action while a file dialog it opens is answered with the given file (Open).</summary>
    Private Shared Function RunPickingFile(path As String, action As Action) As List(Of String)
        Dim picker As New Timer With {.Interval = 200}
        AddHandler picker.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If Not f.Visible OrElse f.GetType().Name <> "DialogForm" Then Continue For
                                        Dim owner = f.GetType().GetField("owner", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)
                                        If Not TypeOf owner Is FileDialog Then Continue For
                                        Dim dialogType = GetType(FileDialog)
                                        CType(dialogType.GetField("fileNameComboBox", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), ComboBox).Text = path
                                        CType(dialogType.GetField("openSaveButton", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(owner), Button).PerformClick()
                                    Next
                                End Sub
        picker.Start()
        Try
            Return Ui.Run(action)
        Finally
            picker.Stop()
            picker.Dispose()
        End Try
    End Function

    Private Shared Function NewJpeg(path As String, seed As Integer) As Long
        Using bmp As New Drawing.Bitmap(800, 600)
            Dim rnd As New Random(seed)
            For x = 0 To bmp.Width - 1 Step 4
                For y = 0 To bmp.Height - 1 Step 4
                    bmp.SetPixel(x, y, Drawing.Color.FromArgb(rnd.Next(256), rnd.Next(256), rnd.Next(256)))
                Next
            Next
            Dim jpeg = Drawing.Imaging.ImageCodecInfo.GetImageEncoders().First(Function(c) c.FormatID = Drawing.Imaging.ImageFormat.Jpeg.Guid)
            Using p As New Drawing.Imaging.EncoderParameters(1)
                p.Param(0) = New Drawing.Imaging.EncoderParameter(Drawing.Imaging.Encoder.Quality, 100L)
                bmp.Save(path, jpeg, p)
            End Using
        End Using
        Return New IO.FileInfo(path).Length
    End Function

#End Region

#Region "L1 backup on exit, L2 restore from a backup folder"

    <Fact>
    Public Sub L1_Closing_On_The_Server_Backs_Up_The_Database_Files_Into_Weekday_Folders_And_L2_Restores_Them()
        Dim db = DatabaseFolder()
        Dim root = Scratch("backup")
        Dim restore = Ui.ChangeSettings("Source", db, "MDF", "POS.db", "LDF", "POS.db-wal",
                                                "PC_Drive", root & "pc/", "USB_Drive", root & "usb/", "Google_Drive", root & "gdrive/",
                                                "Import Data From Backup", "True")
        Dim server = Forms.Frm_LOGO.Server_NAME
        Try
            ' Another machine than the server: no backup is offered.
            Dim main = Ui.OpenMain()
            Forms.Frm_LOGO.Server_NAME = "POS-SERVER"
            main.Switch_User_Flag = 0
            Dim asked = Ui.Run(Sub() main.Close())
            Assert.Contains("Are you Sure you want to exit?", asked)
            Assert.DoesNotContain("Do you want to perfrom system backup?", asked)
            Assert.False(IO.Directory.Exists(root & "usb/"))

            ' The server (this machine's name): Yes to the backup copies the files into today's weekday folder on all three drives.
            main = Ui.OpenMain()
            Forms.Frm_LOGO.Server_NAME = My.Computer.Name
            main.Switch_User_Flag = 0
            asked = Ui.Run(Sub() main.Close())
            Assert.Contains("Do you want to perfrom system backup?", asked)
            Assert.Contains("Database Backup succeeded", asked)
            Dim day = CInt(Today.DayOfWeek).ToString()
            For Each drive In {"pc", "usb", "gdrive"}
                Dim folder = IO.Directory.GetDirectories(root & drive).Single(Function(d) IO.Path.GetFileName(d).StartsWith(day))
                Dim files = IO.Directory.GetFiles(folder).Select(Function(x) IO.Path.GetFileName(x)).ToList()
                Assert.True(files.Exists(Function(x) x.EndsWith("POS.db")), drive & ": " & String.Join(",", files))
                Assert.True(files.Exists(Function(x) x.EndsWith("POS.db-wal")), drive & ": " & String.Join(",", files))
            Next
            Dim backupDb = IO.Directory.GetFiles(root & "pc", "*POS.db", IO.SearchOption.AllDirectories).First()
            Assert.True(New IO.FileInfo(backupDb).Length > 0)

            ' L2: restore into a scratch target (the live database stays as it is while other tests run).
            Dim target = Scratch("restore")
            Ui.ChangeSettings("Source", target)
            main = Ui.OpenMain()
            ' Closing the main window closed Frm_LOGO too; its new instance is given the server name again.
            Forms.Frm_LOGO.Server_NAME = My.Computer.Name
            Ui.Click(main.MI_Import_Data_From_Backup)
            Dim f = Forms.Frm_Import_Data_From_Backup
            Assert.True(f.Visible)
            Dim dialog = CType(f.GetType().GetField("Dialog1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f), FolderBrowserDialog)
            ' A folder without the database files leaves Proceed disabled.
            dialog.SelectedPath = Scratch("empty").TrimEnd("/"c)
            RunClosingDialogs(Sub() f.B_RefNum_Check.PerformClick())
            Assert.False(f.B_Proceed.Enabled)
            ' The backup folder has both: Proceed, confirm, the files are copied to the Source folder.
            dialog.SelectedPath = IO.Path.GetDirectoryName(backupDb)
            RunClosingDialogs(Sub() f.B_RefNum_Check.PerformClick())
            Assert.True(f.B_Proceed.Enabled)
            Shot("l2_import_backup")
            Dim done = Ui.Click(f.B_Proceed)
            Assert.Contains("Are you sure you want to proceed with data import ?", done)
            Assert.Contains("Backup Import succeeded", done)
            Assert.Equal(New IO.FileInfo(backupDb).Length, New IO.FileInfo(target & "POS.db").Length)
            Assert.True(IO.File.Exists(target & "POS.db-wal"))
            Assert.False(f.Visible)
        Finally
            Forms.Frm_LOGO.Server_NAME = server
            restore()
        End Try
    End Sub

#End Region

#Region "L3 import other contacts from CSV"

    <Fact>
    Public Sub L3_Import_Contacts_Takes_New_Eight_Digit_Numbers_And_Skips_The_Rest()
        Dim main = Ui.OpenMain()
        Ui.Click(main.ImportOtherContactsFromCSVFileToolStripMenuItem)
        Dim f = Forms.Frm_Import_Contacts_csv
        Assert.True(f.Visible)
        Assert.Contains("Please select the CSV file", Ui.Click(f.B_Import))

        Dim stamp = DateTime.Now.ToString("HHmmssf")
        Dim m1 = "7" & stamp, m2 = "8" & stamp, dup = "9" & stamp
        Exec("insert into Other_Contacts (Mobile,Delete_Flag) values (@p0,'0')", dup)
        Dim csv = Scratch("csv") & "contacts.csv"
        IO.File.WriteAllLines(csv, {m1 & ",first", m2 & ",second", "12ab,bad", dup & ",again"})
        f.T_File.Text = csv
        Dim shown = Ui.Click(f.B_Import)
        Assert.Contains("Import finished: 2 imported, 2 skipped", shown)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile=@p0 and Delete_Flag='0'", m1)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile=@p0", m2)))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile=@p0", dup)))
        Assert.Equal(0, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile='12ab'")))
        Assert.Equal("2 imported, 2 skipped", f.L_Result.Text)
        Assert.Equal(4, f.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Shot("l3_import_contacts")
        CloseForm(f)
    End Sub

#End Region

#Region "L4 retrieve deleted orders"

    <Fact>
    Public Sub L4_Retrieve_Deleted_Orders_Restores_Those_With_A_Total()
        Dim main = Ui.OpenMain()
        Dim tag = Unique("L4")
        ' The deleted orders other tests left are put back afterwards, so the shared database stays as they expect.
        Dim others = Db.Query("select ID from Order_Main where delete_Flag='1' and Total <> '0'").Rows.Cast(Of DataRow).Select(Function(r) r(0)).ToList()
        Exec("insert into Order_Main (C_ID,O_Date,O_Status,delete_flag,Payment_Flag,Total,Remarks) values (0,GETDATE(),'1','1','1',75,@p0)", tag)
        Exec("insert into Order_Main (C_ID,O_Date,O_Status,delete_flag,Payment_Flag,Total,Remarks) values (0,GETDATE(),'1','1','1',0,@p0)", tag)
        Try
            Assert.Contains("Executed Successfully", Ui.Click(main.RetrieveDeletedOrdersToolStripMenuItem))
            Assert.Equal("0", Db.Scalar("select delete_flag from Order_Main where Remarks=@p0 and Total=75", tag).ToString().Trim())
            Assert.Equal("1", Db.Scalar("select delete_flag from Order_Main where Remarks=@p0 and Total=0", tag).ToString().Trim())
        Finally
            For Each id In others
                Exec("update Order_Main set delete_Flag='1' where ID=@p0", id)
            Next
        End Try
    End Sub

#End Region

#Region "L5 compress images"

    <Fact>
    Public Sub L5_Compress_Images_Rewrites_The_Jpegs_Of_A_Folder_Smaller()
        Dim main = Ui.OpenMain()
        Ui.Click(main.ToolStripMenuItem1)
        Dim f = Forms.Frm_Compress_Images
        Assert.True(f.Visible)
        Assert.Contains("Please select the images folder", Ui.Click(f.B_Compress))

        Dim folder = Scratch("images")
        Dim a = NewJpeg(folder & "a.jpg", 1), b = NewJpeg(folder & "b.jpeg", 2)
        IO.File.WriteAllText(folder & "notes.txt", "not a picture")
        f.T_Directory.Text = folder
        Ui.Click(f.B_Compress)
        Assert.Equal("2 images compressed", f.L_Result.Text)
        Assert.True(New IO.FileInfo(folder & "a.jpg").Length < a)
        Assert.True(New IO.FileInfo(folder & "b.jpeg").Length < b)
        Assert.Equal("not a picture", IO.File.ReadAllText(folder & "notes.txt"))
        Assert.Equal(2, f.DG.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        Shot("l5_compress_images")
        CloseForm(f)
    End Sub

#End Region

#Region "L6 download the latest version, L9 calculator and notepad (outside programs)"

    <Fact>
    Public Sub L6_Download_Latest_Version_Clears_The_Flag_And_Starts_The_Updater()
        Dim main = Ui.OpenMain()
        ' A licence row that asks for the update (no key: the flag is all this job reads).
        Dim tag = Unique("L6")
        Exec("insert into License (Counter,Install_Update) values (@p0,'1')", tag)
        Dim flag = Function() Db.Scalar("select Install_Update from License where Counter=@p0", tag).ToString().Trim()
        Dim saved = main.Application_Update_Location
        Try
            ' Not configured: the flag is still cleared and the user is told.
            main.Application_Update_Location = ""
            Dim shown = Ui.Click(main.DownloadLatestVersionToolStripMenuItem)
            Assert.Contains("Are you Sure you want to Perform the Installation Now?", shown)
            Assert.Contains("Option Not Configured, Contact Support", shown)
            Assert.Equal("0", flag())

            ' No keeps everything as it is.
            Exec("update License set Install_Update='1' where Counter=@p0", tag)
            Ui.Answers.Enqueue(DialogResult.No)
            Ui.Click(main.DownloadLatestVersionToolStripMenuItem)
            Assert.Equal("1", flag())

            ' Configured: the updater program named there is started.
            Dim dir = Scratch("updater")
            Dim marker = dir & "ran.txt"
            IO.File.WriteAllText(dir & "updater", "#!/bin/sh" & vbLf & "echo updated > " & marker & vbLf)
            Process.Start("chmod", "+x " & dir & "updater").WaitForExit()
            main.Application_Update_Location = dir & "updater"
            shown = Ui.Click(main.DownloadLatestVersionToolStripMenuItem)
            Assert.Contains("System will stop in while to perform the update !", shown)
            Ui.Pump(1000)
            Assert.True(IO.File.Exists(marker))
            Assert.Equal("0", flag())
            Assert.Equal("ADMIN", Db.Scalar("select Modified_By from License where Counter=@p0", tag).ToString())
        Finally
            main.Application_Update_Location = saved
            Exec("delete from License where Counter=@p0", tag)
        End Try
    End Sub

    <Fact>
    Public Sub L9_Calculator_And_Notepad_Start_The_Programs_Named_calc_And_Notepad()
        Dim main = Ui.OpenMain()
        Dim dir = Scratch("tools")
        Dim log = dir & "ran.txt"
        For Each name In {"calc", "Notepad"}
            IO.File.WriteAllText(dir & name, "#!/bin/sh" & vbLf & "echo " & name & " >> " & log & vbLf)
            Process.Start("chmod", "+x " & dir & name).WaitForExit()
        Next
        Dim path = Environment.GetEnvironmentVariable("PATH")
        Environment.SetEnvironmentVariable("PATH", dir.TrimEnd("/"c) & ":" & path)
        Try
            Ui.Click(main.CalculatorToolStripMenuItem)
            Ui.Click(main.NotePadToolStripMenuItem)
            Ui.Pump(1000)
            Dim lines = IO.File.ReadAllLines(log)
            Assert.Contains("calc", lines)
            Assert.Contains("Notepad", lines)
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub

#End Region

#Region "L7 the support console"

    <Fact>
    Public Sub L7_Maintenance_Is_For_SUPPORT_Only_And_Runs_Queries_Versions_And_Hot_Fixes()
        Dim main = Ui.OpenMain()
        Assert.False(main.MI_Maintenance.Available)
        main = Ui.OpenMain("2", "SUPPORT")
        Assert.True(main.MI_Maintenance.Available)
        Ui.Click(main.MI_Maintenance)
        Dim f = Forms.DRASATEC_Maintenance
        Assert.True(f.Visible)
        Assert.StartsWith("Version ", f.T_Application_Version.Text)
        Dim latest = Db.Scalar("select top 1 DB_Version from DB_Version order by ID desc").ToString()
        Assert.Equal(latest, f.T_Database_Version.Text)

        ' A select fills the grid; anything else is executed.
        f.T_Query.Text = "Select DB_Version,HF_ID from DB_Version order by ID"
        Assert.Contains("Select Successfully Executed", Ui.Click(f.Button1))
        Assert.Equal(CInt(Db.Scalar("select count(*) from DB_Version")), f.DataGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        ' In lower case a select fills the grid too; a query that fails leaves the console working.
        f.T_Query.Text = "select DB_Version from DB_Version"
        Assert.Contains("Select Successfully Executed", Ui.Click(f.Button1))
        Assert.Equal(CInt(Db.Scalar("select count(*) from DB_Version")), f.DataGrid.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        f.T_Query.Text = "Select DB_Version from No_Such_Table"
        Assert.ThrowsAny(Of Exception)(Sub() Ui.Click(f.Button1))
        f.T_Query.Text = "Select DB_Version,HF_ID from DB_Version order by ID"
        Assert.Contains("Select Successfully Executed", Ui.Click(f.Button1))
        Dim tag = Unique("L7")
        f.T_Query.Text = "insert into Other_Contacts (Mobile,Delete_Flag) values ('" & tag & "','0')"
        Assert.Contains("Update/Delete Successfully Executed", Ui.Click(f.Button1))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile=@p0", tag)))

        ' Alter Table widens Adjustments.Reason.
        Ui.Click(f.Button6)
        Dim reason = New String("r"c, 60)
        Exec("insert into Adjustments (Reason) values (@p0)", reason)
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Adjustments where Reason=@p0", reason)))

        ' Recording the database version: a known version gets its hot-fix number, an unknown one is refused.
        Dim before = CInt(Db.Scalar("select count(*) from DB_Version"))
        f.T_Database_Version.Text = "9.9.9"
        Assert.Contains("Invalid DB Version", Ui.Click(f.Button7))
        f.T_Database_Version.Text = "4.0.0"
        Assert.Contains("DB Version updated successfully", Ui.Click(f.Button7))
        Assert.Equal(before + 1, CInt(Db.Scalar("select count(*) from DB_Version")))
        Assert.Equal(13D, CDec(Db.Scalar("select top 1 HF_ID from DB_Version order by ID desc")))

        ' Remove last HF deletes the row with the highest hot-fix number.
        Dim top = CDec(Db.Scalar("select max(HF_ID) from DB_Version"))
        Dim removed = Ui.Click(f.B_View)
        Assert.Contains("HF " & top & " was successfully Deleted!", removed)
        Assert.Equal(before, CInt(Db.Scalar("select count(*) from DB_Version")))

        ' The sales archive query goes to TJS_Config and to the main window.
        Dim archive = main.Sales_Archive_Query
        Dim query = "select * from Order_Main where 1=0 --" & tag
        f.T_Sales_Archive_Query.Text = query
        Assert.Contains("Updated Successfully!", Ui.Click(f.B_Sales_Archive_Query))
        Assert.Equal(query, Db.Scalar("select top 1 Sales_Archive_Query from TJS_Config").ToString())
        Assert.Equal(query, main.Sales_Archive_Query)
        Shot("l7_maintenance")
        f.T_Sales_Archive_Query.Text = archive
        Ui.Click(f.B_Sales_Archive_Query)
        CloseForm(f)
        Ui.OpenMain()
    End Sub


    <Fact>
    Public Sub L7_Maintenance_Applies_A_Hot_Fix_Tests_Sms_Shrinks_Images_And_Reconciles_Translations()
        Dim main = Ui.OpenMain("2", "SUPPORT")
        Ui.Click(main.MI_Maintenance)
        Dim f = Forms.DRASATEC_Maintenance
        Dim tag = Unique("HF")

        ' Apply HF runs every statement of the chosen .sql file ("GO" separates them).
        f.T_Query.Text = "Select count(*) from DB_Version"
        Ui.Click(f.Button1)
        Dim hf = Scratch("hf") & "hotfix.sql"
        IO.File.WriteAllText(hf, "insert into Other_Contacts (Mobile,Delete_Flag) values ('" & tag & "A','0')" & vbLf & "GO" & vbLf &
                                 "insert into Other_Contacts (Mobile,Delete_Flag) values ('" & tag & "B','0')" & vbLf & "GO" & vbLf &
                                 "insert into Other_Contacts (Mobile,Delete_Flag) values ('" & tag & "GOLD','0')" & vbLf)
        RunPickingFile(hf, Sub() f.Button15.PerformClick())
        Assert.Equal(3, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile like @p0", tag & "%")))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Other_Contacts where Mobile=@p0", tag & "GOLD")))

        ' TEST SMS sends to the two test numbers through the gateway and records them; the balance is asked for.
        Dim before = CInt(Db.Scalar("select count(*) from Bulk_SMS_Details where Bulk_ID=123"))
        Ui.Click(f.Button13)
        Assert.Equal(before + 2, CInt(Db.Scalar("select count(*) from Bulk_SMS_Details where Bulk_ID=123")))
        Assert.Equal(1, CInt(Db.Scalar("select count(*) from Bulk_SMS_Details where Bulk_ID=123 and Mobile_Number='96100000002' and Trasaction_Date=(select max(Trasaction_Date) from Bulk_SMS_Details where Bulk_ID=123)")))
        Assert.Contains(Ui.Click(f.Button14), Function(m) m.StartsWith("SMS Balance"))

        ' Reduce Image writes 500x374 copies of the folder's JPEGs (and its subfolders') into Resized.
        Dim images = Scratch("shrink")
        IO.Directory.CreateDirectory(images & "sub")
        NewJpeg(images & "one.jpg", 3)
        NewJpeg(images & "sub/two.jpg", 4)
        f.T_Image_Directory.Text = images.TrimEnd("/"c)
        Ui.Click(f.Button12)
        For Each name In {"one.jpg", "two.jpg"}
            Using img = Drawing.Image.FromFile(images & "Resized/" & name)
                Assert.Equal(500, img.Width)
                Assert.Equal(374, img.Height)
            End Using
        Next

        ' The translation tools read the developer's source folder; where it is missing they say so.
        Dim shown = Ui.Click(f.Button4)
        Assert.Contains(shown, Function(m) m.StartsWith("Source directory not found: C:\Users\devuser"))

        ' Compare VS RESX lists the extracted keys the language resource lacks.
        Dim dev = "C:/Users/devuser/Desktop/CydeVik Version7.1/POS_V7.1.0/POS/"
        Dim office = "C:/Backoffice/"
        Dim source = "C:\Users\devuser\Desktop\CydeVik Version7.1\POS_V7.1.0\POS\"
        Dim made = Not IO.Directory.Exists("C:")
        Try
            IO.Directory.CreateDirectory(dev)
            IO.Directory.CreateDirectory(office)
            IO.File.WriteAllText(dev & "RS_SwitchLanguage.resx", "<root><data name=""Save"" xml:space=""preserve""><value>Save</value></data></root>")
            IO.File.WriteAllLines(office & "AllControls.txt", {"SAVE", "EXECUTEQUERY"})
            shown = Ui.Click(f.Button17)
            Assert.Contains(shown, Function(m) m.StartsWith("Comparison complete."))
            Dim report = IO.File.ReadAllLines(office & "MissingControls.txt")
            Assert.Contains("EXECUTEQUERY", report)
            Assert.DoesNotContain("SAVE", report)
            ' Extract MSG box and Remove All Background Images list that folder with Directory.GetFiles, which Mono
            ' does not map: the folder they list is the one named by the Windows path itself (moved into place, as
            ' Mono maps the Windows path of a file being made; its files are listed as "<folder>/<name>"). The
            ' extracted list, a new file, goes to the mapped folder. Staged and removed beside it: a directory moves only
            ' within one file system (/tmp may be another).
            Dim staged = Unique("source")
            IO.Directory.CreateDirectory(staged)
            IO.File.WriteAllText(IO.Path.Combine(staged, "Sample.vb"), "MsgBox(""Saved OK"")" & vbLf)
            IO.File.WriteAllText(IO.Path.Combine(staged, "Sample.designer.vb"), "Me.B_Save.BackgroundImage = Nothing" & vbLf & "Me.B_Save.Text = ""Save""" & vbLf)
            IO.Directory.Move(staged, source)
            Assert.Contains(Ui.Click(f.Button4), Function(m) m.StartsWith("Messages have been successfully extracted"))
            Assert.Contains("Message: ""Saved OK""", IO.File.ReadAllText(dev & "ExtractedMessagesMSGBX.txt"))
            Ui.Click(f.Button19)
            Dim designer = IO.File.ReadAllText(source & "/Sample.designer.vb")
            Assert.DoesNotContain("BackgroundImage", designer)
            Assert.Contains("Me.B_Save.Text", designer)
        Finally
            If IO.Directory.Exists(source) Then
                Dim gone = Unique("gone")
                IO.Directory.Move(source, gone)
                IO.Directory.Delete(gone, True)
            End If
            If made Then IO.Directory.Delete("C:", True)
        End Try

        ' The console opens the dashboard.
        Ui.Click(f.Button8)
        Assert.True(Forms.Frm_Dashboard.Visible)
        Shot("l7_maintenance_tools")
        CloseForm(Forms.Frm_Dashboard)
        CloseForm(f)
        Ui.OpenMain()
    End Sub

#End Region

#Region "L8 About, L10 refresh the home counters"

    <Fact>
    Public Sub L8_About_Shows_The_Program_Name_And_Version()
        Dim main = Ui.OpenMain()
        Ui.Click(main.AboutToolStripMenuItem)
        Dim f = Forms.About
        Assert.True(f.Visible)
        Dim info = GetType(POS.Frm_Main).Assembly
        Assert.Equal(info.GetName().Version.ToString(), f.L_Version.Text.Replace("Version ", ""))
        Assert.Equal(CType(Attribute.GetCustomAttribute(info, GetType(AssemblyProductAttribute)), AssemblyProductAttribute).Product, f.L_Title.Text)
        Shot("l8_about")
        Ui.Click(f.B_OK)
        Assert.False(f.Visible)
    End Sub

    <Fact>
    Public Sub L10_Refresh_Recounts_The_Pending_Sms()
        Dim main = Ui.OpenMain()
        Exec("insert into Bulk_SMS_Failure (Body,Entry_Date,Mobile,Status) values ('L10',GETDATE(),'03123456','R0')")
        Exec("insert into Bulk_SMS_Failure (Body,Entry_Date,Mobile,Status) values ('L10',GETDATE(),'03123457','R0')")
        Ui.Click(main.BP_Refresh)
        Dim expected = CInt(Db.Scalar("select count(ID) from Bulk_SMS_Failure where Status='R0' and Entry_Date <= @p0", Today.AddDays(1)))
        Assert.Equal("Pending SMS: " & expected, main.L_Pending_SMS.Text)
        Shot("l10_refresh")
    End Sub

#End Region

End Class
