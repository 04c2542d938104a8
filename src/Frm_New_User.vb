' Edits one row of the Users table through a Windows form: it inserts a new user, or updates or
' soft-deletes an existing one. Before the form loads, the caller sets Receiver, ID and U_ID.
' Receiver "New" shows only Save; any other value locks the user name and fills the controls from
' the row whose id is ID. Save and Update map the role text to a numeric code, encrypt the
' password, write the row and copy the user's photo into a folder named after U_ID. Every query
' shares the con connection and the sql, cmd and adp fields, and each handler builds a new command
' before opening con.
Imports System.Data
Imports System.Data.SqlClient
Imports DPFP

Imports System.IO
Imports System.Configuration

Public Class Frm_New_User

    ''' <summary>
    ''' Shared by every query in the form; each handler overwrites them, so a command's text and
    ''' parameters last only until the next handler runs.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Fingerprint template read from ThumbImp by Load_User_Details; when it is not Nothing, Save
    ''' and Update pick the SQL variant that also writes ThumbImp.
    ''' </summary>
    Dim Template As DPFP.Template
    ''' <summary>
    ''' Set by the caller before the form loads; "New" selects insert mode in temp_Load, and any
    ''' other value, including Nothing, selects edit mode.
    ''' </summary>
    Public Receiver As String
    ''' <summary>
    ''' Id of the row being edited; Load_User_Details and B_Update_Click filter on it, and a Nothing
    ''' value is sent as an empty string when loading.
    ''' </summary>
    Public ID As String
    ''' <summary>
    ''' Id used by the soft delete and as the per-user photo folder name; Save overwrites it with
    ''' the id of the row it just inserted.
    ''' </summary>
    Public U_ID As String

    Private OpenFileDialog1 As New OpenFileDialog
    ''' <summary>
    ''' This field hides System.IO.Directory inside the class, which is why Create_Image_User spells
    ''' out System.IO.Directory in full. It holds the source path of the photo: a picked file, or the stored one.
    ''' </summary>
    Public Directory As String
    ''' <summary>
    ''' File name of the photo without a path; Update treats "Empty.jpg" the same as no photo.
    ''' </summary>
    Public File_Name As String
    Public Image_Directory As String
    ''' <summary>
    ''' Base photo folder from config; Create_Image_User appends the U_ID folder to it in place, so
    ''' it must hold the base folder again before any second call.
    ''' </summary>
    Public User_Directory As String

    ''' <summary>
    ''' Used with Invoke in Load_User_Details to run a statement on the form's thread.
    ''' </summary>
    Public Delegate Sub FunctionCall()


    ''' <summary>
    ''' Derives a 32-byte key by hashing the password's character codes with SHA-512 and keeping the
    ''' first 32 of the 64 digest bytes; CreateIV hashes the same input and takes the next 16, so
    ''' key and IV come from disjoint parts of one digest.
    ''' </summary>
    Private Function CreateKey(ByVal strPassword As String) As Byte()

        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray

        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        'Use For Next to convert and store chrData into bytDataToHash.
        For i As Integer = 0 To chrData.GetUpperBound(0)
            ' Each character becomes one byte from its Asc code; an empty password gives an upper
            ' bound of -1 and a zero-length array, and SHA-512 still returns 64 bytes, so the copy
            ' loops below stay in range.
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed

        'Declare bytResult, Hash bytDataToHash and store it in bytResult.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        'Declare bytKey(31).  It will hold 256 bits.
        Dim bytKey(31) As Byte

        'Use For Next to put a specific size (256 bits) of 
        'bytResult into bytKey. The 0 To 31 will put the first 256 bits 
        'of 512 bits into bytKey.
        For i As Integer = 0 To 31
            bytKey(i) = bytResult(i)
        Next

        Return bytKey 'Return the key.

    End Function

    ''' <summary>
    ''' For the same password this repeats CreateKey's hash, and digest bytes 32 to 47 become the
    ''' 16-byte IV; for example, digest byte 40 lands in bytIV(8).
    ''' </summary>
    Private Function CreateIV(ByVal strPassword As String) As Byte()

        'Convert strPassword to an array and store in chrData.
        Dim chrData() As Char = strPassword.ToCharArray

        'Use intLength to get strPassword size.
        Dim intLength As Integer = chrData.GetUpperBound(0)

        'Declare bytDataToHash and make it the same size as chrData.
        Dim bytDataToHash(intLength) As Byte

        'Use For Next to convert and store chrData into bytDataToHash.
        For i As Integer = 0 To chrData.GetUpperBound(0)
            bytDataToHash(i) = CByte(Asc(chrData(i)))
        Next

        'Declare what hash to use.
        Dim SHA512 As New System.Security.Cryptography.SHA512Managed

        'Declare bytResult, Hash bytDataToHash and store it in bytResult.
        Dim bytResult As Byte() = SHA512.ComputeHash(bytDataToHash)

        'Declare bytIV(15).  It will hold 128 bits.
        Dim bytIV(15) As Byte

        'Use For Next to put a specific size (128 bits) of 
        'bytResult into bytIV.
        'Skip the first 256 bits (used by the Key) and
        'grab the next 128 bits by starting at 32 and ending at 47.
        For i As Integer = 32 To 47
            bytIV(i - 32) = bytResult(i)
        Next

        Return bytIV 'Return the IV.

    End Function

    Private strFileToEncrypt As String
    Private strFileToDecrypt As String
    Private strOutputEncrypt As String
    Private strOutputDecrypt As String
    Private fsInput As System.IO.FileStream
    Private fsOutput As System.IO.FileStream

    Public Sub New()
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Applies language and layout, sets up con, then chooses insert or edit mode from Receiver;
    ''' edit mode queries the database at once, so con must be configured before Load_User_Details
    ''' runs.
    ''' </summary>
    Private Sub temp_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, not by key, so
        ' reordering the config entries changes which database is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        User_Directory = ConfigurationManager.AppSettings.Get("User_Directory")

        ' A missing key returns Nothing, which does not equal "True", so the fingerprint picture
        ' and label are hidden.
        If ConfigurationManager.AppSettings.Get("Finger Print Access") = "True" Then
            PB_ThumpImp.Visible = True
            L_Finger_Print.Visible = True
        Else
            PB_ThumpImp.Visible = False
            L_Finger_Print.Visible = False
        End If

        ' Insert mode pre-fills the password 123 and the Cashier role. Edit mode locks the user
        ' name, since neither UPDATE statement writes User_Name, and then loads the row.
        If Receiver = "New" Then
            B_Save.Visible = True
            B_Update.Visible = False
            B_Delete.Visible = False
            T_Password.Text = "123"
            CB_Access_Right.Text = "Cashier"
            T_User.Focus()
        Else
            B_Save.Visible = False
            B_Update.Visible = True
            B_Delete.Visible = True
            T_User.Enabled = False
            Load_User_Details()
        End If

    End Sub

    ''' <summary>
    ''' Receiver is set on the default instance before Show, so the value is already in place when
    ''' that form loads; Show returns at once without waiting.
    ''' </summary>
    Private Sub B_Capture_Image_Click(sender As Object, e As EventArgs) Handles BP_Capture_Image.Click
        Frm_Capture_Image.Receiver = "User"
        Frm_Capture_Image.Show()
    End Sub

    Private Sub B_Upload_Image_Click(sender As Object, e As EventArgs) Handles BP_Upload_Image.Click
        ' A cancelled dialog leaves the picture, Directory and File_Name as they were.
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        Try
            Directory = OpenFileDialog1.FileName
            File_Name = OpenFileDialog1.SafeFileName

            ' Directory and File_Name are assigned before the image loads, so a file that fails to
            ' load is swallowed by the empty Catch yet still becomes the photo source for Save or
            ' Update; Image.FromFile keeps the file open while the image is in use.
            PB_Gallery1.BackgroundImage = Image.FromFile(Directory)
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Fills the controls from the Users row whose id is ID, then reads its fingerprint template in
    ''' a second query; when no row matches, nothing is changed and Template keeps its value.
    ''' </summary>
    Sub Load_User_Details()

        sql = "Select User_Name, Password, Code, Active_Date,Access_Right,Mobile,Rate_Hour,Annual_Leave,Emergency_Contact,Remarks,Image_File_Name,Image_File_Directory from Users where id= @ID "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = If(ID, "")
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable()
        con.Open()
        ' The SELECT runs twice, first through ExecuteNonQuery and then through Fill, which uses
        ' the already open con and leaves it open until Close.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()


        If dt.Rows.Count <> 0 Then
            ' Columns are read by position in the SELECT list: 0 name, 1 encrypted password, 2
            ' code, 3 active date, 5 to 9 the detail fields, 10 the image name and 11 its full
            ' path.
            T_User.Text = dt.Rows(0).ItemArray(0).ToString
            T_Password.Text = dt.Rows(0).ItemArray(1).ToString
            ' Decrypted so the box shows plain text; Save and Update encrypt the box text again
            ' before writing it.
            T_Password.Text = Security1.decryptString(T_Password.Text)

            T_Code.Text = dt.Rows(0).ItemArray(2).ToString
            ' Format "d" turns the stored date into a short date string for the picker's Text.
            DTP_Active_Date.Text = Format(dt.Rows(0).ItemArray(3), "d")

            T_Phone_Number.Text = dt.Rows(0).ItemArray(5).ToString
            T_Rate_Hour.Text = dt.Rows(0).ItemArray(6).ToString
            T_Annual_Leaves.Text = dt.Rows(0).ItemArray(7).ToString
            T_Emergency_Contact.Text = dt.Rows(0).ItemArray(8).ToString
            T_Remarks.Text = dt.Rows(0).ItemArray(9).ToString

            File_Name = dt.Rows(0).ItemArray(10).ToString
            Image_Directory = dt.Rows(0).ItemArray(11).ToString
            ' Until a new photo is picked, the stored one is Create_Image_User's source (already its target).
            Directory = Image_Directory
            Try
                ' Reading the bytes into a MemoryStream leaves the stored file unlocked, unlike
                ' Image.FromFile; any failure, including an empty path, falls back to the fixed
                ' placeholder image.
                PB_Gallery1.BackgroundImage = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(Image_Directory)))
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            Catch
                PB_Gallery1.BackgroundImage = Image.FromFile("C:\Backoffice\Gallery\Empty.jpg")
                PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
            End Try

            Try
                ' Invoke runs the delegate synchronously on the form's thread, so sql holds the
                ' fingerprint query before the command below is built from it.
                Invoke(New FunctionCall(Sub()

                                            sql = "select ThumbImp from Users where id =@ID ;"

                                        End Sub))

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = If(ID, "")

                ' On the normal path con stays open after the reader and is closed only in Catch;
                ' Delete and Update close it inside their own Try blocks before opening it again.
                con.Open()

                Dim MyData As SqlDataReader

                MyData = cmd.ExecuteReader
                If MyData.HasRows Then
                    While MyData.Read
                        ' A null ThumbImp leaves Template untouched; if several rows came back,
                        ' the last non-null one would be kept.
                        If Not MyData.IsDBNull(0) Then
                            Template = New DPFP.Template(MyData.GetStream(0))
                            If Not Template Is Nothing Then
                                Template = Template
                            End If
                        End If
                    End While
                End If
            Catch
                ' Any failure in the reader or in building the template closes con and keeps the
                ' previous Template.
                con.Close()
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Rejects character code 39 by marking the key handled and lets every other key through; the
    ''' handlers for T_User, T_Password and T_Code below apply the same rule.
    ''' </summary>
    Private Sub Combo_Access_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Access_Right.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub


    Private Sub T_User_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_User.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Password_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Password.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Code_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Code.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' After a Yes answer (No is the default button), the row keyed by U_ID, not ID, gets
    ''' Delete_Flag '1', the current time as text and the logged-in name in upper case; Save's
    ''' duplicate check counts only Delete_Flag '0', so the name can be reused.
    ''' </summary>
    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click

        Dim result = LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If result = MsgBoxResult.Yes Then

            Try
                ' Clears a connection that Load_User_Details may have left open; closing an
                ' already closed SqlConnection does nothing, and the empty Catch ignores any
                ' error.
                con.Close()
            Catch
            End Try


            sql = "Update Users set Delete_Flag='1',Delete_Date=@DelDate,Delete_User=@DelUser where id=@U_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@U_ID", SqlDbType.VarChar).Value = U_ID
            cmd.Parameters.Add("@DelDate", SqlDbType.VarChar).Value = CStr(Now)
            cmd.Parameters.Add("@DelUser", SqlDbType.VarChar).Value = Frm_Login.T_USER.Text.ToUpper

            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            LocalizedMsgBox("User Successfully Deleted")
            Me.Close()
        End If
    End Sub

    Private Sub CB_Access_Right_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Access_Right.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Rejects an empty name or password, checks for a live duplicate name, inserts the row, reads
    ''' back its id, then stores the photo path in a second UPDATE.
    ''' </summary>
    Private Sub B_OK_Click(sender As Object, e As EventArgs) Handles B_Save.Click


        If T_User.Text = "" Or T_Password.Text = "" Then
            LocalizedMsgBox(" User Name and Password are mandatory")

        Else

            sql = " select count(User_Name) from users where User_Name=@UserName and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            ' Names are compared and stored in upper case, so "ann" and "ANN" count as the same
            ' user.
            cmd.Parameters.Add("@UserName", SqlDbType.NVarChar).Value = T_User.Text.ToString.ToUpper
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()

            DG1.DataSource = dt
            Dim Count As Integer
            ' The count is read through the DG1 grid bound to the one-cell result table, at cell
            ' (0,0).
            Count = DG1.Item(0, 0).Value

            ' A count of 1 shows the exists label and stops, 0 goes on to insert, and any other
            ' count does nothing.
            If Count = 1 Then
                L_User_Exist.Visible = True
            ElseIf Count = 0 Then
                ' Role text maps to a stored code; for example, "Shift Leader" gives 5 and "No
                ' Access" gives 999, and text outside the list leaves T_Access_Right as it was.
                If CB_Access_Right.Text = "Admin" Then
                    T_Access_Right.Text = "2"
                ElseIf CB_Access_Right.Text = "Manager" Then
                    T_Access_Right.Text = "1"
                ElseIf CB_Access_Right.Text = "Cashier" Then
                    T_Access_Right.Text = "0"
                ElseIf CB_Access_Right.Text = "Receptionist" Then
                    T_Access_Right.Text = "3"
                ElseIf CB_Access_Right.Text = "Shift Manager" Then
                    T_Access_Right.Text = "4"
                ElseIf CB_Access_Right.Text = "Shift Leader" Then
                    T_Access_Right.Text = "5"
                ElseIf CB_Access_Right.Text = "Sales" Then
                    T_Access_Right.Text = "10"
                ElseIf CB_Access_Right.Text = "No Access" Then
                    T_Access_Right.Text = "999"
                End If

                ' The encrypted value replaces the box text and is written as is; if a later step
                ' throws, the box is left holding the encrypted text.
                T_Password.Text = Security1.encryptString(T_Password.Text)

                ' The two INSERT variants differ only in ThumbImp, so a user without a fingerprint
                ' gets no value in that column.
                If Not Template Is Nothing Then
                    sql = "insert into Users (User_Name,Password,Access_Right,Code,ThumbImp,Mobile,Rate_Hour,Annual_Leave,Emergency_Contact, Active_Date,Delete_Flag) values (@UserName, @UserPwd, @AccessRight, @Code, @ThumbImp,@Mobile,@Rate_Hour,@Annual_Leave,@Emergency_Contact, @Active_Date,@Delete_Flag)"
                Else
                    sql = "insert into Users (User_Name,Password,Access_Right,Code,Mobile,Rate_Hour,Annual_Leave,Emergency_Contact, Active_Date,Delete_Flag) values (@UserName, @UserPwd, @AccessRight, @Code,@Mobile,@Rate_Hour,@Annual_Leave,@Emergency_Contact, @Active_Date,@Delete_Flag)"
                End If


                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@UserName", SqlDbType.NVarChar).Value = T_User.Text.ToUpper
                cmd.Parameters.Add("@UserPwd", SqlDbType.VarChar).Value = T_Password.Text.ToString
                cmd.Parameters.Add("@AccessRight", SqlDbType.NVarChar).Value = T_Access_Right.Text.ToString
                cmd.Parameters.Add("@Code", SqlDbType.VarChar).Value = T_Code.Text

                If Not Template Is Nothing Then
                    Dim londata As New MemoryStream()
                    Template.Serialize(londata)
                    ' The template is serialized into a memory stream, and that stream's buffer is
                    ' sent as the varbinary value.
                    cmd.Parameters.Add("@ThumbImp", SqlDbType.VarBinary).Value = londata.GetBuffer
                End If

                cmd.Parameters.Add("@Mobile", SqlDbType.VarChar).Value = T_Phone_Number.Text
                cmd.Parameters.Add("@Rate_Hour", SqlDbType.VarChar).Value = T_Rate_Hour.Text
                cmd.Parameters.Add("@Annual_Leave", SqlDbType.VarChar).Value = T_Annual_Leaves.Text
                cmd.Parameters.Add("@Emergency_Contact", SqlDbType.VarChar).Value = T_Emergency_Contact.Text

                cmd.Parameters.Add("@Active_Date", SqlDbType.DateTime).Value = DTP_Active_Date.Text
                cmd.Parameters.Add("@Delete_Flag", SqlDbType.VarChar).Value = "0"
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' The first row of ids sorted in descending order, the highest id, is taken as the
                ' id of the user just inserted.
                sql = "Select id from Users order by id desc"
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dt_User_ID As New DataTable()
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt_User_ID)
                con.Close()

                U_ID = dt_User_ID.Rows(0).ItemArray(0)

                ' With a photo, Create_Image_User turns User_Directory into base\U_ID\ and copies
                ' the file there; for example, base Photos\, U_ID 42 and face.jpg store
                ' Photos\42\face.jpg. Without a photo, the placeholder name and the fixed gallery
                ' folder are stored.
                If File_Name <> "" Then
                    User_Directory = ConfigurationManager.AppSettings.Get("User_Directory")
                    Create_Image_User()
                Else
                    File_Name = "Empty.jpg"
                    User_Directory = "C:\Backoffice\Gallery\"

                End If

                sql = "Update Users set Image_File_Name=@Image_File_Name,Image_File_Directory=@Image_File_Directory where id=@U_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.Add("@U_ID", SqlDbType.VarChar).Value = U_ID
                cmd.Parameters.Add("@Image_File_Name", SqlDbType.VarChar).Value = File_Name
                cmd.Parameters.Add("@Image_File_Directory", SqlDbType.VarChar).Value = User_Directory & File_Name
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                LocalizedMsgBox("Entry succeffuly Saved")
                Me.Close()

            End If


        End If




    End Sub


  

    ''' <summary>
    ''' Appends U_ID and a backslash to User_Directory, creates that folder if it is missing, and
    ''' compresses the Directory source into it under File_Name; because the append changes the
    ''' field, every call needs User_Directory reset to the base folder first.
    ''' </summary>
    Sub Create_Image_User()

        User_Directory = User_Directory & U_ID & "\"

        If Not System.IO.Directory.Exists(User_Directory) Then
            System.IO.Directory.CreateDirectory(User_Directory)
        End If

        ' In edit mode with an unchanged photo, Directory already equals the target path, so no
        ' copy is made onto the same file.
        If Not Directory = User_Directory & File_Name Then
            Cls_Image_Compress_Save.Image_Compress_Save(Directory, User_Directory, File_Name)
        End If
    End Sub


    ''' <summary>
    ''' Updates the row keyed by ID, using the same role mapping and password encryption as Save.
    ''' </summary>
    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click

        If T_User.Text = "" Or T_Password.Text = "" Then
            LocalizedMsgBox(" User Name and Password are mandatory")

        Else
            If CB_Access_Right.Text.Trim = "Admin" Then
                T_Access_Right.Text = "2"
            ElseIf CB_Access_Right.Text = "Manager" Then
                T_Access_Right.Text = "1"
            ElseIf CB_Access_Right.Text = "Cashier" Then
                T_Access_Right.Text = "0"
            ElseIf CB_Access_Right.Text = "Receptionist" Then
                T_Access_Right.Text = "3"
            ElseIf CB_Access_Right.Text = "Shift Manager" Then
                T_Access_Right.Text = "4"
            ElseIf CB_Access_Right.Text = "Shift Leader" Then
                T_Access_Right.Text = "5"
            ElseIf CB_Access_Right.Text = "Sales" Then
                T_Access_Right.Text = "10"
            ElseIf CB_Access_Right.Text = "No Access" Then
                T_Access_Right.Text = "999"
            End If
            T_Password.Text = Security1.encryptString(T_Password.Text)
            Try
                con.Close()
            Catch
            End Try


            ' A real file name triggers the copy, while an empty name or Empty.jpg stores the
            ' placeholder; the stored path below is User_Directory & File_Name, which in the copy
            ' branch already includes the U_ID folder.
            If Not File_Name = "" And Not File_Name = "Empty.jpg" Then
                Image_Directory = ConfigurationManager.AppSettings.Get("STOCK_Directory")
                Create_Image_User()
            Else
                File_Name = "Empty.jpg"
                Image_Directory = "C:\Backoffice\Gallery\"
            End If


            ' Without a template, the UPDATE leaves the ThumbImp column out, so an existing
            ' fingerprint in the row is kept.
            If Not Template Is Nothing Then
                sql = "Update Users set Password=@UserPwd,Access_Right=@AccessRight,Code= @Code,ThumbImp=@ThumbImp, Mobile=@Mobile,Rate_Hour=@Rate_Hour,Annual_Leave=@Annual_Leave,Emergency_Contact=@Emergency_Contact, Active_Date=@Active_Date,Image_File_Name=@Image_File_Name,Image_File_Directory=@Image_File_Directory   Where id =@ID "
            Else
                sql = "Update Users set Password=@UserPwd,Access_Right=@AccessRight,Code= @Code, Mobile=@Mobile,Rate_Hour=@Rate_Hour,Annual_Leave=@Annual_Leave,Emergency_Contact=@Emergency_Contact, Active_Date=@Active_Date,Image_File_Name=@Image_File_Name,Image_File_Directory=@Image_File_Directory   Where id =@ID "
            End If

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.Add("@UserPwd", SqlDbType.VarChar).Value = T_Password.Text.ToString
            cmd.Parameters.Add("@AccessRight", SqlDbType.NVarChar).Value = T_Access_Right.Text.ToString
            cmd.Parameters.Add("@Code", SqlDbType.VarChar).Value = T_Code.Text

            If Not Template Is Nothing Then
                Dim londata As New MemoryStream()
                Template.Serialize(londata)
                cmd.Parameters.Add("@ThumbImp", SqlDbType.VarBinary).Value = londata.GetBuffer
            End If

            cmd.Parameters.Add("@Mobile", SqlDbType.VarChar).Value = T_Phone_Number.Text
            cmd.Parameters.Add("@Rate_Hour", SqlDbType.VarChar).Value = T_Rate_Hour.Text
            cmd.Parameters.Add("@Annual_Leave", SqlDbType.VarChar).Value = T_Annual_Leaves.Text
            cmd.Parameters.Add("@Emergency_Contact", SqlDbType.VarChar).Value = T_Emergency_Contact.Text

            cmd.Parameters.Add("@Active_Date", SqlDbType.DateTime).Value = DTP_Active_Date.Text

            cmd.Parameters.Add("@Image_File_Name", SqlDbType.VarChar).Value = File_Name
            cmd.Parameters.Add("@Image_File_Directory", SqlDbType.VarChar).Value = User_Directory & File_Name

            cmd.Parameters.Add("@ID", SqlDbType.NVarChar).Value = Me.ID
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            LocalizedMsgBox("Entry succeffuly Saved")

            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Closes the form without writing anything.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
