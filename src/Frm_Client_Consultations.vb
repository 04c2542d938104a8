' Manages a client's consultations: it lists the client's consultations that are not deleted,
' shows one in detail for reprinting or soft deletion, and records a new one with up to four
' attached images. The form-level connection con is created in the Load handler and opened and
' closed around each query. Four slot pairs (Directory n, File_Name n) hold each image's full path
' and bare name; the pickers or Load_Consultation_Details fill them, and the insert and
' Create_Image n read them. Saving runs in a fixed order: Load_Next_Ref assigns the reference, the
' row is inserted, each image is copied into its own folder for that reference, then the print
' form opens. Preview images are in-memory copies that Release_Image disposes before each
' replacement.
Imports System.Configuration
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic.FileIO

Imports System.IO

Public Class Frm_Client_Consultations
    ''' <summary>
    ''' sql, cmd and adp are shared scratch fields that every query method overwrites, so they only
    ''' hold whatever the most recent query left there.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' When this is "Reprint", the save button only prints. The grid selection sets it to "Reprint"
    ''' and B_New_Click sets it to "New".
    ''' </summary>
    Public Receiver As String
    ''' <summary>
    ''' Filters the consultation list and is stamped as C_ID on each insert. The search sends an
    ''' empty string when this is Nothing.
    ''' </summary>
    Public Client_Id As String
    Public Mobile As String
    ''' <summary>
    ''' Slot n pairs the full source path (Directory n) with the bare file name (File_Name n). It
    ''' matches picture box PB_Gallery n and the storage subfolder \n\ under the reference folder.
    ''' </summary>
    Public Directory1 As String
    Public File_Name1 As String
    Public Directory2 As String
    Public File_Name2 As String
    Public Directory3 As String
    Public File_Name3 As String
    Public Directory4 As String
    Public File_Name4 As String
    ''' <summary>
    ''' B_New_Click sets this to "CO". While it is empty, Load_Next_Ref leaves both Next_Ref and
    ''' T_Ref_Number unchanged.
    ''' </summary>
    Public Prefix As String
    ''' <summary>
    ''' Holds only the numeric part of the reference, which is stored in the Ref column. The full
    ''' reference is Prefix followed by Next_Ref, for example "CO" and "106" give "CO106".
    ''' </summary>
    Public Next_Ref As String
    Dim Entry_Date As String
    ''' <summary>
    ''' Each Create_Image n rebuilds this from the app setting, so its value between calls does not
    ''' matter.
    ''' </summary>
    Dim Consultation_Directory As String
    ''' <summary>
    ''' A single dialog instance is shared by all four image pickers.
    ''' </summary>
    Dim OpenFileDialog1 As New OpenFileDialog

    ''' <summary>
    ''' Picks the image for slot 2. Button2 picks slot 1, Button7 slot 3 and Button4 slot 4. A file
    ''' that fails to load is ignored and the slot stays as it was.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        Try
            ' The image is loaded before the path and name are assigned. If the load fails they
            ' keep their earlier values.
            Dim img As Image = Load_Image(OpenFileDialog1.FileName)
            Directory2 = OpenFileDialog1.FileName
            File_Name2 = OpenFileDialog1.SafeFileName
            ' Releasing the old image just before assigning the new one disposes the previous
            ' copy, so the box never shows a disposed image.
            Release_Image(PB_Gallery2)
            PB_Gallery2.BackgroundImage = img
            PB_Gallery2.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Picks the image for slot 3, following the same steps as slot 2.
    ''' </summary>
    Private Sub Button7_Click(sender As Object, e As EventArgs) Handles Button7.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        Try
            Dim img As Image = Load_Image(OpenFileDialog1.FileName)
            Directory3 = OpenFileDialog1.FileName
            File_Name3 = OpenFileDialog1.SafeFileName
            Release_Image(PB_Gallery3)
            PB_Gallery3.BackgroundImage = img
            PB_Gallery3.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Picks the image for slot 4, following the same steps as slot 2.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        Try
            Dim img As Image = Load_Image(OpenFileDialog1.FileName)
            Directory4 = OpenFileDialog1.FileName
            File_Name4 = OpenFileDialog1.SafeFileName
            Release_Image(PB_Gallery4)
            PB_Gallery4.BackgroundImage = img
            PB_Gallery4.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' In reprint mode this only prints. Otherwise it requires a consultant name, assigns a new
    ''' reference, inserts the row, copies the images, and then prints.
    ''' </summary>
    Private Sub B_Save_Print_Click(sender As Object, e As EventArgs) Handles B_Save_Print.Click
        If Receiver = "Reprint" Then
            Print_Consultation()
            Exit Sub
        End If

        If T_Consultant_Name.Text = "" Then
            MsgBox("Consultant Name is mandatory")
            Exit Sub
        End If


        ' The reference is computed only now, right before the insert, and it overwrites
        ' T_Ref_Number. A SqlException raised here aborts the save before anything is written.
        Load_Next_Ref()

        ' The column Sessions_Required2 receives the parameter @Session_Required2. The names
        ' differ, but the parameters bind by name and the positions line up.
        sql = " Insert into Client_Consultations (Consultation_Date,Ref,Reference_Number, Prefix, C_ID,Delete_Flag, Consultant_Name,Treatment,Session_Required,Hair_Replacement,Sessions_Required2,Hair_Condition,Comments, File_Name1,File_Name2,File_Name3,File_Name4,Directory1,Directory2,Directory3,Directory4 ) " +
              "values ( @Consultation_Date,@Ref,@Reference_Number, @Prefix, @C_ID,@Delete_Flag, @Consultant_Name,@Treatment,@Session_Required,@Hair_Replacement,@Session_Required2,@Hair_Condition,@Comments, @File_Name1,@File_Name2,@File_Name3,@File_Name4,@Directory1,@Directory2,@Directory3,@Directory4 ) "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@Consultation_Date", SqlDbType.NVarChar).Value = CDate(DTP_Consultation_Date.Text)
        cmd.Parameters.Add("@Ref", SqlDbType.NVarChar).Value = Next_Ref
        cmd.Parameters.Add("@Reference_Number", SqlDbType.NVarChar).Value = T_Ref_Number.Text
        cmd.Parameters.Add("@Prefix", SqlDbType.NVarChar).Value = Prefix
        cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = Client_Id
        ' "0" marks a live row. The search lists only '0' rows, and deletion sets the flag to '1'.
        cmd.Parameters.Add("@Delete_Flag", SqlDbType.NVarChar).Value = "0"
        cmd.Parameters.Add("@Consultant_Name", SqlDbType.NVarChar).Value = T_Consultant_Name.Text
        cmd.Parameters.Add("@Treatment", SqlDbType.NVarChar).Value = CB_Result_Treatment.Text
        cmd.Parameters.Add("@Session_Required", SqlDbType.NVarChar).Value = T_Result_Session_Required.Text
        cmd.Parameters.Add("@Hair_Replacement", SqlDbType.NVarChar).Value = CB_Hair_Replacement.Text
        cmd.Parameters.Add("@Session_Required2", SqlDbType.NVarChar).Value = T_Result_Session_Required2.Text
        cmd.Parameters.Add("@Hair_Condition", SqlDbType.NVarChar).Value = CB_Result_Hair_Condition.Text
        cmd.Parameters.Add("@Comments", SqlDbType.NVarChar).Value = T_Result_Comments.Text
        cmd.Parameters.Add("@File_Name1", SqlDbType.NVarChar).Value = File_Name1
        cmd.Parameters.Add("@File_Name2", SqlDbType.NVarChar).Value = File_Name2
        cmd.Parameters.Add("@File_Name3", SqlDbType.NVarChar).Value = File_Name3
        cmd.Parameters.Add("@File_Name4", SqlDbType.NVarChar).Value = File_Name4
        cmd.Parameters.Add("@Directory1", SqlDbType.NVarChar).Value = Directory1
        cmd.Parameters.Add("@Directory2", SqlDbType.NVarChar).Value = Directory2
        cmd.Parameters.Add("@Directory3", SqlDbType.NVarChar).Value = Directory3
        cmd.Parameters.Add("@Directory4", SqlDbType.NVarChar).Value = Directory4
        ' Finally closes the connection even when the insert fails. The exception then propagates,
        ' so no images are copied and no success message appears.
        con.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try
        ' Each slot has its own Try, so an exception in one slot is swallowed and does not stop
        ' the remaining slots or the print.
        Try
            Create_Image1()
        Catch
        End Try
        Try
            Create_Image2()
        Catch
        End Try
        Try
            Create_Image3()
        Catch
        End Try
        Try
            Create_Image4()
        Catch
        End Try
        MsgBox("Consultation Successfully Saved")
        Print_Consultation()

    End Sub

    ''' <summary>
    ''' Disposes all four preview images, leaving the boxes blank. It then passes the current
    ''' reference number to the default instance of the print form before showing that form.
    ''' </summary>
    Sub Print_Consultation()
        Release_Image(PB_Gallery1)
        Release_Image(PB_Gallery2)
        Release_Image(PB_Gallery3)
        Release_Image(PB_Gallery4)

        Frm_Print_Client_Consultations.Reference_Number = T_Ref_Number.Text
        Frm_Print_Client_Consultations.Show()

    End Sub
    ''' <summary>
    ''' Reads the selected row instead of e, which is why B_Search_Click can call this with Nothing
    ''' arguments. Selecting the grid's last row does nothing.
    ''' </summary>
    Private Sub DG_Products_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Products.CellContentClick
        If DG_Products.SelectedRows(0).Index = DG_Products.RowCount - 1 Then
            Exit Sub
        End If
        ' Takes the value in grid column 1 of the selected row as the reference number to load.
        T_Ref_Number.Text = DG_Products.Item(1, DG_Products.SelectedRows.Item(0).Index).Value.ToString
        Load_Consultation_Details()
        Receiver = "Reprint"
        B_Save_Print.Text = "Re-Print"
        ' This visibility is overridden just below: in the end only access right "1" or "2" leaves
        ' the delete button visible.
        B_Delete_Product.Visible = True
        P_Product.Visible = True

        TC_Production.SelectTab(TP_Details)
        If Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Then
            B_Delete_Product.Visible = True
        Else
            B_Delete_Product.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Loads one consultation by reference number into the fields and the four slots. At least one
    ''' matching row must exist, because Rows(0) is read without a check.
    ''' </summary>
    Sub Load_Consultation_Details()
        If T_Ref_Number.Text = "" Then
            Exit Sub
        End If
        sql = "Select Consultation_Date,  Consultant_Name,Treatment,Session_Required,Hair_Condition,Comments, File_Name1,File_Name2,File_Name3,File_Name4,Directory1,Directory2,Directory3,Directory4,Hair_Replacement,Sessions_Required2  from Client_Consultations where Reference_Number =@Reference_Number "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@Reference_Number", SqlDbType.NVarChar).Value = T_Ref_Number.Text
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        ' ItemArray indices follow the SELECT list order, not the insert order. Index 14 is
        ' Hair_Replacement and 15 is Sessions_Required2.
        DTP_Consultation_Date.Text = dt.Rows(0).ItemArray(0).ToString
        T_Consultant_Name.Text = dt.Rows(0).ItemArray(1).ToString
        CB_Result_Treatment.Text = dt.Rows(0).ItemArray(2).ToString
        T_Result_Session_Required.Text = dt.Rows(0).ItemArray(3).ToString
        CB_Result_Hair_Condition.Text = dt.Rows(0).ItemArray(4).ToString
        T_Result_Comments.Text = dt.Rows(0).ItemArray(5).ToString
        File_Name1 = dt.Rows(0).ItemArray(6).ToString
        File_Name2 = dt.Rows(0).ItemArray(7).ToString
        File_Name3 = dt.Rows(0).ItemArray(8).ToString
        File_Name4 = dt.Rows(0).ItemArray(9).ToString
        ' The reloaded paths are the stored source paths. If the consultation is saved again,
        ' Create_Image n compares against these values.
        Directory1 = dt.Rows(0).ItemArray(10).ToString
        Directory2 = dt.Rows(0).ItemArray(11).ToString
        Directory3 = dt.Rows(0).ItemArray(12).ToString
        Directory4 = dt.Rows(0).ItemArray(13).ToString
        CB_Hair_Replacement.Text = dt.Rows(0).ItemArray(14).ToString
        T_Result_Session_Required2.Text = dt.Rows(0).ItemArray(15).ToString

        If File_Name1 <> "" AndAlso File.Exists(Directory1) Then
            ' Only a non-empty file name whose stored path still exists triggers a load.
            Release_Image(PB_Gallery1)
            PB_Gallery1.BackgroundImage = Load_Image(Directory1)
        Else
            ' A box with no loadable file is cleared, so an image from a previously viewed
            ' consultation does not stay visible.
            Release_Image(PB_Gallery1)
        End If
        If File_Name2 <> "" AndAlso File.Exists(Directory2) Then
            Release_Image(PB_Gallery2)
            PB_Gallery2.BackgroundImage = Load_Image(Directory2)
        Else
            Release_Image(PB_Gallery2)
        End If
        If File_Name3 <> "" AndAlso File.Exists(Directory3) Then
            Release_Image(PB_Gallery3)
            PB_Gallery3.BackgroundImage = Load_Image(Directory3)
        Else
            Release_Image(PB_Gallery3)
        End If

        If File_Name4 <> "" AndAlso File.Exists(Directory4) Then
            Release_Image(PB_Gallery4)
            PB_Gallery4.BackgroundImage = Load_Image(Directory4)
        Else
            Release_Image(PB_Gallery4)
        End If
    End Sub
    ''' <summary>
    ''' Returns to the summary tab and refreshes the list. If the refresh finds exactly one
    ''' consultation, the search reopens it and switches back to the details tab.
    ''' </summary>
    Private Sub B_Back_Click(sender As Object, e As EventArgs) Handles B_Back.Click
        P_Product.Visible = False
        P_Details.Enabled = False
        TC_Production.SelectTab(TP_Summary)
        B_Search_Click(Nothing, Nothing)
    End Sub
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles BP_Search.Click
        ' Sorting by ID descending puts the newest consultation first.
        sql = "Select Reference_Number,Consultation_Date,Consultant_Name from Client_Consultations where C_ID=@C_ID and  Delete_Flag='0' order by ID Desc"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = If(Client_Id, "")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Products.DataSource = dt
        ' A row count of 2 means one row besides the last, so that single consultation opens
        ' automatically.
        If DG_Products.RowCount = 2 Then
            DG_Products_CellContentClick(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Soft-deletes the consultation shown: it sets the flag to '1' and records the upper-cased
    ''' user name and the current time as text.
    ''' </summary>
    Private Sub B_Delete_Product_Click(sender As Object, e As EventArgs) Handles B_Delete_Product.Click
        If T_Ref_Number.Text = "" Then
            Exit Sub
        End If
        Dim a = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete this Consultation along with its details ?", 276, "Confirm Delete !")
        ' Nothing changes unless the user answers Yes.
        If a = vbYes Then
            sql = " update Client_Consultations set delete_Flag='1',Modified_by=@Modified_by,Last_Modified=@Last_Modified  where Reference_Number= @Reference_Number"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Modified_by", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper
            cmd.Parameters.Add("@Last_Modified", SqlDbType.NVarChar).Value = CStr(DateAndTime.Now)
            cmd.Parameters.Add("@Reference_Number", SqlDbType.NVarChar).Value = T_Ref_Number.Text
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' B_Back_Click already runs the search itself, so the list is loaded again by the next
            ' call.
            B_Back_Click(Nothing, Nothing)
            B_Search_Click(Nothing, Nothing)

        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then
            Exit Sub
        End If
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        Try
            Dim img As Image = Load_Image(OpenFileDialog1.FileName)
            Directory1 = OpenFileDialog1.FileName
            File_Name1 = OpenFileDialog1.SafeFileName
            Release_Image(PB_Gallery1)
            PB_Gallery1.BackgroundImage = img
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try
    End Sub

    Private Sub B_Create_Consultation_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Asks the capture form to fill slot 1 by setting its Receiver to "Consultation1". Button3,
    ''' Button8 and Button6 do the same for slots 2, 3 and 4.
    ''' </summary>
    Private Sub B_Capture_Image_Click(sender As Object, e As EventArgs) Handles B_Capture_Image.Click
        Frm_Capture_Image.Receiver = "Consultation1"
        Frm_Capture_Image.Show()


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click

        Frm_Capture_Image.Receiver = "Consultation2"
        Frm_Capture_Image.Show()


    End Sub

    Private Sub B_Close1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub T_Result_Session_Required_TextChanged(sender As Object, e As EventArgs) Handles T_Result_Session_Required.TextChanged

    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub Button8_Click(sender As Object, e As EventArgs) Handles Button8.Click

        Frm_Capture_Image.Receiver = "Consultation3"
        Frm_Capture_Image.Show()


    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click

        Frm_Capture_Image.Receiver = "Consultation4"
        Frm_Capture_Image.Show()
    End Sub

    ''' <summary>
    ''' Builds the folder as the app setting followed by the reference and "\1\". The setting is
    ''' joined with no separator added, so it must end with one: "D:\Cons\" and "CO101" give
    ''' "D:\Cons\CO101\1\". The folder is created if missing and emptied, then the source image is
    ''' handed to Image_Compress_Save.
    ''' </summary>
    Sub Create_Image1()

        'CHECK THAT SAVING IMAGE LOCATION EXISTS 

        Consultation_Directory = ConfigurationManager.AppSettings.Get("Consultation_Directory")
        Consultation_Directory &= T_Ref_Number.Text & "\1\"
        If Not (Directory.Exists(Consultation_Directory)) Then
            Directory.CreateDirectory(Consultation_Directory)
        End If

        'CLEAR FOLDER
        Try
            ' Deletes every file in the slot folder permanently, bypassing the recycle bin. An
            ' error stops the clearing but is swallowed, so the save step below still runs.
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Consultation_Directory, "*.*")
                My.Computer.FileSystem.DeleteFile(foundFile, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
            Next
        Catch
        End Try
        ' The comparison is plain string equality on the full path. Image_Compress_Save receives
        ' the source path, the target folder and the file name.
        If Directory1 <> Consultation_Directory & File_Name1 Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory1, Consultation_Directory, File_Name1)
        End If
    End Sub
    ''' <summary>
    ''' Does the same as Create_Image1 for slot 2, using subfolder \2\.
    ''' </summary>
    Sub Create_Image2()

        'CHECK THAT SAVING IMAGE LOCATION EXISTS 

        Consultation_Directory = ConfigurationManager.AppSettings.Get("Consultation_Directory")
        Consultation_Directory &= T_Ref_Number.Text & "\2\"
        If Not (Directory.Exists(Consultation_Directory)) Then
            Directory.CreateDirectory(Consultation_Directory)
        End If

        'CLEAR FOLDER
        Try
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Consultation_Directory, "*.*")
                My.Computer.FileSystem.DeleteFile(foundFile, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
            Next
        Catch
        End Try

        If Directory2 <> Consultation_Directory & File_Name2 Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory2, Consultation_Directory, File_Name2)
        End If

    End Sub
    ''' <summary>
    ''' Does the same as Create_Image1 for slot 3, using subfolder \3\.
    ''' </summary>
    Sub Create_Image3()

        'CHECK THAT SAVING IMAGE LOCATION EXISTS 

        Consultation_Directory = ConfigurationManager.AppSettings.Get("Consultation_Directory")
        Consultation_Directory &= T_Ref_Number.Text & "\3\"
        If Not (Directory.Exists(Consultation_Directory)) Then
            Directory.CreateDirectory(Consultation_Directory)
        End If

        'CLEAR FOLDER
        Try
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Consultation_Directory, "*.*")
                My.Computer.FileSystem.DeleteFile(foundFile, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
            Next
        Catch
        End Try

        If Directory3 <> Consultation_Directory & File_Name3 Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory3, Consultation_Directory, File_Name3)
        End If

    End Sub
    ''' <summary>
    ''' Does the same as Create_Image1 for slot 4, using subfolder \4\.
    ''' </summary>
    Sub Create_Image4()

        'CHECK THAT SAVING IMAGE LOCATION EXISTS 

        Consultation_Directory = ConfigurationManager.AppSettings.Get("Consultation_Directory")
        Consultation_Directory &= T_Ref_Number.Text & "\4\"
        If Not (Directory.Exists(Consultation_Directory)) Then
            Directory.CreateDirectory(Consultation_Directory)
        End If

        'CLEAR FOLDER
        Try
            For Each foundFile As String In My.Computer.FileSystem.GetFiles(Consultation_Directory, "*.*")
                My.Computer.FileSystem.DeleteFile(foundFile, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently)
            Next
        Catch
        End Try

        If Directory4 <> Consultation_Directory & File_Name4 Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory4, Consultation_Directory, File_Name4)
        End If

    End Sub

    ''' <summary>
    ''' Prepares a blank consultation: it empties all slots, leaves reprint mode, sets the prefix
    ''' and enables editing. The reference number is not assigned until save.
    ''' </summary>
    Private Sub B_New_Click(sender As Object, e As EventArgs) Handles BP_New.Click
        Receiver = "New"
        File_Name1 = ""
        File_Name2 = ""
        File_Name3 = ""
        File_Name4 = ""
        Directory1 = ""
        Directory2 = ""
        Directory3 = ""
        Directory4 = ""

        B_Save_Print.Text = "Save && Print"
        ' Clear_Boxes leaves T_Ref_Number and the date picker untouched.
        Clear_Boxes()

        TC_Production.SelectTab(TP_Details)
        DG_Products.Visible = False
        Prefix = "CO"

        P_Details.Enabled = True

    End Sub
    ''' <summary>
    ''' Computes the next number as MAX(ref) for the prefix plus one. For example, a maximum of
    ''' "105" gives "106" and the reference "CO106".
    ''' </summary>
    Sub Load_Next_Ref()
        If Prefix = "" Then
            Exit Sub
        End If
        Try
            sql = " Select Max(ref) FROM Client_Consultations where Prefix=@Prefix "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@Prefix", SqlDbType.NVarChar).Value = Prefix
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' The query result is read back through the DG_Temp grid, at row 0 and column 0.
            DG_Temp.DataSource = dt
            Next_Ref = CStr(CInt(DG_Temp.Item(0, 0).Value.ToString) + 1)
        Catch ex As SqlException
            con.Close()
            Throw
        Catch
            Next_Ref = "101"
            con.Close()
        End Try
        T_Ref_Number.Text = Prefix + Next_Ref
        P_Details.Enabled = True
    End Sub

    ''' <summary>
    ''' Clears the text and combo fields and disposes all four preview images. It does not touch the
    ''' slot fields.
    ''' </summary>
    Sub Clear_Boxes()
        T_Consultant_Name.Clear()
        T_Result_Comments.Clear()
        T_Result_Session_Required.Clear()
        T_Result_Session_Required2.Clear()

        CB_Result_Hair_Condition.Text = ""
        CB_Result_Treatment.Text = ""
        CB_Hair_Replacement.Text = ""


        Release_Image(PB_Gallery1)
        Release_Image(PB_Gallery2)
        Release_Image(PB_Gallery3)
        Release_Image(PB_Gallery4)

    End Sub

    ''' <summary>
    ''' Copies the file into a new Bitmap and disposes the image loaded from the file, so the file
    ''' is no longer held open after the call returns.
    ''' </summary>
    Private Function Load_Image(path As String) As Image
        Using img As Image = Image.FromFile(path)
            Return New Bitmap(img)
        End Using
    End Function

    ''' <summary>
    ''' The box is detached from the image before disposal, so it never keeps a reference to a
    ''' disposed image.
    ''' </summary>
    Private Sub Release_Image(pb As PictureBox)
        Dim old As Image = pb.BackgroundImage
        pb.BackgroundImage = Nothing
        If old IsNot Nothing Then old.Dispose()
    End Sub


    ''' <summary>
    ''' Every query needs con, so this handler must run before any button or grid event. The
    ''' connection string is the first app setting, by index.
    ''' </summary>
    Private Sub Frm_Client_Consultations_Load(sender As Object, e As EventArgs) Handles Me.Load


        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)


        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Consultation_Directory = ConfigurationManager.AppSettings.Get("Consultation_Directory")

    End Sub
End Class
