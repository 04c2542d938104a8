' Keeps the Setup_Rooms table in step with a form: it lists active rooms in grid DG, adds a room
' once its name is confirmed not already active, and edits or soft-deletes the row picked in the
' grid. All handlers share one SqlConnection and the sql, cmd and adp fields, opening the
' connection around each command and closing it again, also in the Catch blocks. load_grid runs on
' load, after each successful add and after every update or delete click. Picking a grid row fills
' the text boxes and shows the Update and Delete buttons, which are hidden again after either
' action.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Rooms
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Rooms_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The first appSettings entry is used as the connection string, so the order of keys in
        ' the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try
            ' Only empty text is rejected, so a value of spaces passes.
            If T_Room.Text = "" Then
                LocalizedMsgBox("Room Name is mandatory")
            ElseIf T_Reservations.Text = "" Then
                LocalizedMsgBox("# Of Allowed Reservations is mandatory")
            Else
                ' Only active rows are counted, so a name whose row has delete_flag '1' can be
                ' added again.
                sql = " select count(ID)FROM Setup_Rooms where Room=@Room and delete_flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Room", T_Room.Text.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt As DataTable = New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                ' The single count cell is read back through DG1 at column 0, row 0. For example,
                ' with one active "Room A", n is "1" and the insert is skipped.
                DG1.DataSource = dt
                Dim n As String = DG1.Item(0, 0).Value.ToString
                If n <> "0" Then
                    LocalizedMsgBox("Room Already Exists!")
                Else


                    ' New rows are stored as active. Reservations is sent as the box text, which
                    ' the KeyPress filter limits to digits and a leading minus.
                    sql = "insert into Setup_Rooms (Room,Reservations,Delete_Flag) values (@Room,@Reservations,'0')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Room", T_Room.Text)
                    cmd.Parameters.AddWithValue("@Reservations", T_Reservations.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    LocalizedMsgBox("Entry succeffuly Saved")

                    load_grid()
                End If


            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            ' The second button, No, is the default, so pressing Enter does not confirm.
            Dim U = LocalizedMsgBox("Are you sure you want to Update the Selected Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Update !")
            If U = vbYes Then
                If T_Room.Text = "" Then
                    LocalizedMsgBox("Room Name is mandatory")
                ElseIf T_Reservations.Text = "" Then
                    LocalizedMsgBox("# Of Allowed Reservations is mandatory")

                Else

                    sql = "Update Setup_Rooms set Room=@Room , Reservations =@Reservations where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Room", T_Room.Text)
                    cmd.Parameters.AddWithValue("@Reservations", T_Reservations.Text)
                    ' The ID comes from grid column 1 of the selected row, which load_grid hides.
                    ' With no row selected this throws, and the Catch shows the message.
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
        ' This runs whether or not the user confirmed and even after an error, so every click
        ' reloads the grid and hides both buttons.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim D = LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !")
            If D = vbYes Then
                ' The row is kept and flagged '1', so load_grid and the duplicate check skip it.
                ' The login user name is stored upper-cased, and the time is stored as text
                ' through CStr(Now).
                sql = " Update Setup_Rooms Set delete_flag='1',delete_user=@User,delete_date =@Date  where ID= @ID"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Date", CStr(Now))
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub
    Sub load_grid()

        sql = " select ID,Room,Reservations FROM Setup_Rooms where delete_flag='0' order by Room ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Hides column 1, which the update and delete handlers still read for the row ID.
        DG.Columns.Item(1).Visible = False

        ' Only the room box is cleared. T_Reservations keeps its text.
        T_Room.Clear()
        T_Room.Focus()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub T_Color_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Room.KeyPress
        ' Blocks typing the single-quote character, code 39, in the room name.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Uses the selected row rather than e.RowIndex. A click on the last grid row is ignored
        ' and leaves the boxes and buttons unchanged.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        Else

            B_Delete.Visible = True
            B_Update.Visible = True
            T_Room.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            T_Reservations.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
        End If

    End Sub
    Private Sub T_Reservations_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Reservations.KeyPress
        ' Digits and backspace (8) are accepted. A minus (45) is accepted only while the box is
        ' empty: "-" then "5" gives "-5", but after "5" a minus is dropped.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_Reservations.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = False
            End If
        Else
            e.Handled = True
        End If
    End Sub
End Class
