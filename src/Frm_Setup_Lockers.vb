' Maintains the Setup_Lockers table from one form: the grid lists lockers not flagged as deleted,
' the add button inserts a new locker after a duplicate count, and the update, delete and clear
' buttons change the row last clicked in the grid. All handlers share one connection and reuse the
' sql, cmd and adp fields, opening the connection just before each command and closing it after.
' Clicking a grid row stores its ID in L_ID and reveals the row buttons. Every row action then
' reloads the grid and hides those buttons again, so a new click is needed before the next one.
Imports System.Data.SqlClient
Imports System.Configuration


Public Class Frm_Setup_Lockers

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    ''' <summary>
    ''' Holds the ID of the grid row last clicked and is read by update, delete and clear; it stays
    ''' Nothing until a row is clicked.
    ''' </summary>
    Dim L_ID As String


    Private Sub Frm_Setup_Lockers_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Get(0) takes the first appSettings entry by position, so the order of entries in the
        ' config file decides which connection string is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Sub load_grid()
        ' Only rows with Delete_Flag '0' are listed, because deleting a locker only sets the flag
        ' to '1'.
        sql = " select id,Locker,Available,Used_By FROM Setup_Lockers where Delete_Flag='0' order by Locker ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        ' Fill runs on the already open connection and leaves it open, so the Close that follows
        ' is required.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' Only an empty box is rejected; a name made only of spaces passes.
        If T_Locker.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Locker is mandatory")
            Exit Sub
        End If
        ' The count ignores deleted rows, so the name of a deleted locker can be added again.
        sql = " select count(ID)FROM Setup_Lockers where Locker=@Locker and delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Locker", T_Locker.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG1.DataSource = dt

        ' The count comes back through the hidden DG1 grid; any count other than "0" counts as a
        ' duplicate.
        Dim Locker As String = DG1.Item(0, 0).Value.ToString()
        If Locker <> "0" Then
            Cls_Other_Functions.LocalizedMsgBox("Locker Already Exists!")
            Exit Sub
        Else
            ' A new locker starts as available, with no Used_By value set.
            sql = "insert into Setup_Lockers (Locker,Available,Delete_Flag) values (@Locker,'1','0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Locker", T_Locker.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
            load_grid()
        End If


    End Sub

    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the grid's last row are ignored. A row must be selected, because
        ' SelectedRows(0) raises an error when none is.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            ' The clear button is shown only when the trimmed cell in column 3 is not "1".
            If DG.Item(3, DG.SelectedRows(0).Index).Value.ToString().Trim = "1" Then
                B_Clear.Visible = False
            Else
                B_Clear.Visible = True
            End If
            B_Delete.Visible = True
            B_Update.Visible = True

            T_Locker.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
            L_ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
        End If
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            ' DefaultButton2 makes No the default answer, so pressing Enter does not confirm.
            Dim msgResult = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Locker Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If msgResult = MsgBoxResult.Yes Then
                'update
                If T_Locker.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Locker is mandatory")
                Else
                    sql = "Update Setup_Lockers set Locker=@Locker where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Locker", T_Locker.Text)
                    cmd.Parameters.AddWithValue("@ID", L_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            End If
        Catch ex As Exception
            ' Closes the connection if the command failed after Open, so the next handler's Open
            ' does not fail.
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' The reload and button hiding run even when the user answers No or an error was caught.
        load_grid()
        B_Clear.Visible = False
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub


    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try


            Dim msgResult = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Locker ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If msgResult = MsgBoxResult.Yes Then
                ' The row is kept and only flagged. The date is stored as text in the current
                ' culture's format, with the upper-cased user name taken from the login form.
                sql = " Update Setup_Lockers Set Delete_Flag='1',Delete_Date=@Date,Delete_User =@User where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", L_ID)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        load_grid()
        B_Clear.Visible = False
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub T_Locker_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Locker.KeyPress
        ' Key code 39 is the apostrophe, which is swallowed while typing; pasted text is not
        ' filtered.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else : e.Handled = False
        End If
    End Sub

    Private Sub T_Locker_TextChanged(sender As Object, e As EventArgs) Handles T_Locker.TextChanged

    End Sub

    Private Sub B_Clear_Click(sender As Object, e As EventArgs) Handles B_Clear.Click
        Try

            Dim msgResult = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Clear the Locker ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If msgResult = MsgBoxResult.Yes Then
                ' The box must not be empty, although the statement below does not use its text.
                If T_Locker.Text = "" Then
                    MsgBox("Locker is mandatory")
                Else
                    ' Marks the locker available again, empties Used_By and stamps the modifying
                    ' date and user.
                    sql = "Update Setup_Lockers set Available='1',Used_By ='',Last_Modified=@Date, Modified_by=@User where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Date", CStr(Now()))
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@ID", L_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

        load_grid()
        B_Clear.Visible = False
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub
End Class
