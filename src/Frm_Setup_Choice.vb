' Maintains the list of values in the Setup_CHOICE table: the grid shows every row in order, and
' the buttons add, rename or delete a value. The fields hold one shared connection plus the
' command, adapter and SQL text, which each handler rebuilds before use. The connection must be
' created in Load before load_grid or any button runs. Each database step opens and closes the
' connection itself, and every change ends by reloading the grid.
Imports System.Data.SqlClient
Imports System.Configuration



Public Class Frm_Setup_Choice

    Dim sql As String

    ''' <summary>
    ''' Built once in Load from the first appSettings entry, then opened and closed around each
    ''' query.
    ''' </summary>
    Dim con As SqlConnection

    Dim cmd As SqlCommand

    Dim adp As SqlDataAdapter
    Private Sub Frm_Setup_Choice_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        Call ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Call load_grid()


    End Sub


    ''' <summary>
    ''' Reloads the grid sorted ascending, then empties and focuses the text box so the next entry
    ''' starts blank.
    ''' </summary>
    Sub load_grid()


        sql = " select Choice as [CHOICE] FROM Setup_CHOICE order by Choice ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt)
        con.Close()
        DG.DataSource = Dt

        T_Choice.Clear()
        T_Choice.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            ' The check looks only at the empty string, so a value of spaces alone passes through.
            If T_Choice.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("CHOICE can not be Empty")

            Else
                sql = " select count(ID)FROM Setup_CHOICE where Choice=@Choice "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Choice", T_Choice.Text.ToString())
                adp = New SqlDataAdapter(cmd)
                Dim Dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Dt)
                con.Close()
                ' The count comes back as a one-cell table shown in DG1, and is read from cell
                ' (0,0); with "RED" stored, typing RED gives "1" and the insert is skipped.
                DG1.DataSource = Dt
                Dim f = DG1.Item(0, 0).Value.ToString

                If f <> "0" Then
                    Cls_Other_Functions.LocalizedMsgBox("CHOICE Already Exists!")
                Else
                    sql = "insert into Setup_CHOICE (Choice) values (@Choice)"
                    cmd = New SqlCommand(sql, con)
                    ' The insert stores the text uppercased, but the existence check above used it
                    ' as typed.
                    cmd.Parameters.AddWithValue("@Choice", T_Choice.Text.ToString().ToUpper())
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
                    Call load_grid()
                End If

            End If



        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try


            Dim questionText As Object = "Are you sure you want to Update the CHOICE Entry ?"
            ' The flags add into one style: Yes/No buttons with the critical icon and No as the
            ' default, so pressing Enter declines.
            Dim options As Object = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            Dim titleText As Object = "Confirm Update !"
            Dim response As Object = Cls_Other_Functions.LocalizedMsgBox(CStr(questionText), CType(CInt(options), MsgBoxStyle), CStr(titleText))

            If response = MsgBoxResult.Yes Then
                If T_Choice.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("CHOICE can not be Empty")
                Else
                    ' The NOT EXISTS guard makes this a single-statement duplicate check: renaming
                    ' RED to BLUE while BLUE exists updates zero rows. Renaming RED to RED still
                    ' passes, because Choice<>@OldChoice drops the row being renamed.
                    sql = "Update Setup_CHOICE set Choice=@NewChoice where Choice= @OldChoice and not exists (select ID from Setup_CHOICE where Choice=@NewChoice and Choice<>@OldChoice)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@NewChoice", T_Choice.Text.ToString().ToUpper())
                    ' The old value comes from column 1 of the selected grid row, and the new
                    ' value from the text box that the grid click filled.
                    cmd.Parameters.AddWithValue("@OldChoice", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open()
                    Dim n As Integer = cmd.ExecuteNonQuery()
                    con.Close()
                    ' A zero count also results when no row holds the old value, and the same
                    ' message is shown for that case.
                    If n = 0 Then
                        Cls_Other_Functions.LocalizedMsgBox("CHOICE Already Exists!")
                    End If
                End If
            End If

        Catch ex As Exception
            ' Closing here matters because the exception may have left the connection open, and
            ' the next Open on it would then fail.
            con.Close()
            MsgBox(ex.Message)
        End Try

        ' These lines run whether the user confirmed or not, so the buttons hide again until
        ' another row is clicked.
        Call load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False

    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim questionText As Object = "Are you sure you want to Delete the CHOICE Entry ?"
            Dim options As Object = MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2
            Dim titleText As Object = "Confirm Delete !"
            Dim response As Object = Cls_Other_Functions.LocalizedMsgBox(CStr(questionText), CType(CInt(options), MsgBoxStyle), CStr(titleText))
            If response = MsgBoxResult.Yes Then

                sql = " Delete Setup_CHOICE  where Choice= @Choice"
                cmd = New SqlCommand(sql, con)
                ' Deletes every row whose Choice equals the selected grid value.
                cmd.Parameters.AddWithValue("@Choice", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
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

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub T_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Choice.KeyPress
        ' Character code 39 is the apostrophe, so it cannot be typed into the box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub


    Private Sub T_Category_TextChanged(sender As Object, e As EventArgs) Handles T_Choice.TextChanged

    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Clicks on the grid's last row are ignored, so the buttons stay hidden and the text box
        ' is not filled.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then

            B_Delete.Visible = True
            B_Update.Visible = True

            T_Choice.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub
End Class
