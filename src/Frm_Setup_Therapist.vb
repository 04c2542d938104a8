' Maintains the live rows of the Setup_Therapists table: it lists them, adds and updates them, and
' marks them deleted, each with an optional picture. Selecting a grid row loads its values into
' the inputs and shows the Update and Delete buttons. Directory and File_Name carry the picked
' image from selection, upload or row click to Create_Image. Create_Image copies the image into
' Therapist_Directory before the row stores Therapist_Directory + File_Name as its Image_Location.
' Every save or delete ends in load_grid, which reloads the rows and clears the inputs and the
' image state.
Imports System.Data.SqlClient
Public Class Frm_Setup_Therapist
    ''' <summary>
    ''' sql, cmd and adp are reused by every handler, and con is one connection that each step opens
    ''' and closes around its own command.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim OpenFileDialog1 As New Windows.Forms.OpenFileDialog
    Public Description As String
    ''' <summary>
    ''' Holds the full source path of the current image, either a stored Image_Location or a file
    ''' picked by the user.
    ''' </summary>
    Public Directory As String
    Public File_Name As String
    Public Image_Directory As String
    Public Therapist_Directory As String
    ''' <summary>
    ''' Holds "1" when the therapist is shown and "0" otherwise, in the text form stored in the
    ''' Show_Flag column.
    ''' </summary>
    Public Show_Flag As String
    Private Sub Frm_Setup_Therapist_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Call SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' Get(0) takes the first appSettings entry by position, so the connection string must stay
        ' first in the config file.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)


        ' Image_Location is built by plain concatenation with this value, so it must end with a
        ' path separator.
        Therapist_Directory = System.Configuration.ConfigurationManager.AppSettings.Get("Therapist Directory")

        Call load_grid()
    End Sub
    ''' <summary>
    ''' Reloads live therapists sorted by Order_Flag and clears the inputs. After this, Directory and
    ''' File_Name are empty until a row or a file is picked.
    ''' </summary>
    Sub load_grid()

        sql = " select ID,Therapist,Order_Flag,Image_Location,Show_Flag 
        FROM Setup_Therapists where delete_flag='0' order by Order_Flag ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_check As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_check)
        con.Close()


        DG.DataSource = dt_check
        ' The handlers read the ID from column 1, the name from 2, the order from 3, the image
        ' path from 4 and the flag from 5, one past the query's field order. Hiding columns 1 and
        ' 4 therefore hides the ID and the image path.
        DG.Columns(1).Visible = False
        DG.Columns(4).Visible = False
        Directory = ""
        File_Name = ""
        T_Order_Flag.Clear()
        CB_Show.Checked = False
        T_Therapist.Clear()
        T_Therapist.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs)
        Close()
    End Sub


    Private Sub T_Color_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Therapist.KeyPress
        ' Character code 39 is the apostrophe, so an apostrophe never reaches the name box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click on the grid's last row is ignored, so its cells are never read into the inputs.
        ' This line needs a selected row to exist.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If
        B_Delete.Visible = True
        B_Update.Visible = True
        T_Therapist.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
        T_Order_Flag.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString.Trim
        Directory = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
        ' For a stored path "D:\Ther\a.jpg", File_Name becomes "a.jpg". If Therapist_Directory is
        ' "D:\Ther\", Create_Image sees the source equal to the target and does not copy the file
        ' again.
        File_Name = IO.Path.GetFileName(Directory)
        Show_Flag = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString.Trim

        If Show_Flag = "1" Then
            CB_Show.Checked = True
        Else
            CB_Show.Checked = False

        End If

        Try
            ' A missing or unreadable image is ignored, and the picture box keeps whatever it
            ' showed before.
            PB_Gallery1.BackgroundImage = Image.FromFile(Directory)
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch
        End Try

    End Sub

    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If T_Therapist.Text = "" Then
            LocalizedMsgBox("Therapist Name is mandatory")
            Exit Sub
        End If
        If T_Order_Flag.Text = "" Then
            LocalizedMsgBox("Appointment Order Number is mandatory")
            Exit Sub
        End If
        ' A name matching any live row blocks the insert. The count comes back as the single cell
        ' (0,0) of the helper grid DG1.
        sql = " select count(ID)FROM Setup_Therapists where Therapist=@Therapist and delete_flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Therapist", T_Therapist.Text.ToString)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG1.DataSource = dt

        Dim Therapist_Count As String = DG1.Item(0, 0).Value.ToString

        If Therapist_Count <> "0" Then
            Call LocalizedMsgBox("Therapist Already Exists!")
            Exit Sub
        End If
        If CB_Show.Checked Then
            Show_Flag = "1"
        Else
            Show_Flag = "0"
        End If
        If File_Name = "" Then
            ' With no image picked, the row points to Empty.jpg inside the therapist folder.
            File_Name = "Empty.jpg"
        End If
        ' Create_Image swallows its own failures, so the insert goes ahead even when the image was
        ' not copied.
        Call Create_Image()
        sql = "insert into Setup_Therapists (Therapist,Delete_Flag,Image_Location,Order_Flag,Show_Flag)
                    values (@Therapist,'0',@Image_Location,@Order_Flag,@Show_Flag)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Therapist", T_Therapist.Text)
        cmd.Parameters.AddWithValue("@Image_Location", Therapist_Directory + File_Name)
        cmd.Parameters.AddWithValue("@Order_Flag", T_Order_Flag.Text)
        cmd.Parameters.AddWithValue("@Show_Flag", Show_Flag)
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            con.Close()
        End Try
        Call LocalizedMsgBox("Entry succeffuly Saved")
        Call load_grid()

    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs) Handles B_Close.Click
        Close()
    End Sub


    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            ' DefaultButton2 makes No the default, so pressing Enter does not confirm the update.
            Dim result = LocalizedMsgBox("Are you sure you want to Update the Selected Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If result = MsgBoxResult.Yes Then
                If T_Therapist.Text = "" Then
                    MsgBox("Therapist Name is mandatory")
                Else
                    ' Only another live therapist counts, so an update that keeps the name is not refused.
                    sql = " select count(ID)FROM Setup_Therapists where Therapist=@Therapist and delete_flag='0' and ID<>@ID "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Therapist", T_Therapist.Text.ToString)
                    ' The ID comes from hidden column 1 of the selected row, the same value later
                    ' used in the WHERE clause.
                    cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    con.Close()
                    DG1.DataSource = dt
                    If DG1.Item(0, 0).Value.ToString <> "0" Then
                        Call LocalizedMsgBox("Therapist Already Exists!")
                        Exit Sub
                    End If
                    If CB_Show.Checked Then
                        Show_Flag = "1"
                    Else
                        Show_Flag = "0"
                    End If
                    If File_Name = "" Then
                        File_Name = "Empty.jpg"
                    End If
                    ' Here too a failed image copy does not stop the update.
                    Try
                        Call Create_Image()
                    Catch
                    End Try
                    sql = "Update Setup_Therapists set Therapist=@Therapist, Order_Flag=@Order_Flag,Image_Location=@Image_Location,Show_Flag=@Show_Flag  
                    where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Therapist", T_Therapist.Text)
                    cmd.Parameters.AddWithValue("@Order_Flag", T_Order_Flag.Text)
                    cmd.Parameters.AddWithValue("@Image_Location", Therapist_Directory + File_Name)
                    cmd.Parameters.AddWithValue("@Show_Flag", Show_Flag)
                    cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            End If

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' The grid reloads and the edit buttons hide whether the user confirmed or not, unless the name was refused.
        Call load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub T_Order_Flag_TextChanged(sender As Object, e As EventArgs) Handles T_Order_Flag.TextChanged

    End Sub
    ''' <summary>
    ''' Makes sure the therapist folder exists, then copies the source image into it under File_Name
    ''' with Image_Compress_Save. The copy is skipped when the source already is that target path,
    ''' as happens after a stored row is clicked. Any exception is swallowed.
    ''' </summary>
    Sub Create_Image()


        Try
            If Not IO.Directory.Exists(Therapist_Directory) Then
                IO.Directory.CreateDirectory(Therapist_Directory)
            End If
            If Directory <> Therapist_Directory + File_Name Then
                Call Image_Compress_Save(Directory, Therapist_Directory, File_Name)
            End If
        Catch
        End Try

    End Sub
    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click

        Try
            Dim result = LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")

            If result = MsgBoxResult.Yes Then

                ' The row is kept and only flagged. load_grid filters on delete_flag='0', so the
                ' row disappears from the list while the deleting user and time stay recorded.
                sql = " Update Setup_Therapists Set delete_flag='1',delete_user=@Delete_User,delete_date =@Delete_Date  
                where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                ' The date is stored as text in the current culture's format.
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                ' The grid and the inputs are reloaded even when the user answers No or the delete
                ' fails.
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        Call load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Capture_Image_Click(sender As Object, e As EventArgs) Handles BP_Capture_Image.Click
        ' Receiver is set before Show so that it is in place when the capture form opens. Show
        ' does not wait, so this form stays usable meanwhile.
        Frm_Capture_Image.Receiver = "Therapist"
        Frm_Capture_Image.Show()
    End Sub

    Private Sub B_Upload_Image_Click(sender As Object, e As EventArgs) Handles BP_Upload_Image.Click
        ' The filter accepts any file. Image.FromFile is what rejects a non-image.
        OpenFileDialog1.Filter = "Image (*.*) |*.*"
        If OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub
        Try
            ' Directory and File_Name are set before the image loads, so they keep the picked file
            ' even when loading it fails.
            Directory = OpenFileDialog1.FileName
            File_Name = OpenFileDialog1.SafeFileName
            PB_Gallery1.BackgroundImage = Image.FromFile(Directory)
            PB_Gallery1.BackgroundImageLayout = ImageLayout.Stretch
        Catch

        End Try
    End Sub


    Private Sub T_Order_Flag_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Order_Flag.KeyPress
        ' Digits, backspace (8) and '.' (46) pass through. A second '.' is refused, so "1." can
        ' become "1.5" but not "1..". Char.IsNumber also accepts non-ASCII digits.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Order_Flag.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

End Class
