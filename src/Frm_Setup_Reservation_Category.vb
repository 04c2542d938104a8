' Keeps the reservation categories in the Setup_Reservation_Category table through a form that
' adds, renames and deletes entries. Every handler shares one SqlConnection, built at load from
' the first application setting, and opens and closes it around its own command. load_grid reloads
' the DG grid and resets T_Category after load, insert, update and delete. Clicking a grid row
' copies its category into T_Category and shows the update and delete buttons, which hide again
' after either runs.
Option Strict Off

Imports System.Data.SqlClient
Public Class Frm_Setup_Reservation_Category

    ''' <summary>
    ''' Shared by all handlers; each one sets these again before use, so no command carries over
    ''' from one call to the next.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Frm_Setup_Reservation_Category_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call SwitchLanguage(Me, Frm_Main.Default_Language) 'MULTI-LANGUAGE
        ControlCustomizer.LayoutConfigFromMain(Me) 'LAYOUT
        con = New SqlConnection
        ' Reads the first appSettings entry by position, so the order of that section decides
        ' which connection string is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        ' Must come after the connection setup above, because load_grid opens con.
        load_grid()
    End Sub

    Sub load_grid()

        ' Sorting ascending keeps the grid in alphabetical order after every reload.
        sql = " select Category as [Category] FROM Setup_Reservation_Category order by Category ASC "
        cmd = New SqlCommand(sql, con) : adp = New SqlDataAdapter(cmd)
        Dim dt5 As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt5)
        con.Close()
        DG.DataSource = dt5
        ' Clearing and focusing leaves the text box ready for the next entry after each refresh.
        Call Me.T_Category.Clear()
        Call Me.T_Category.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        Try
            If T_Category.Text = "" Then
                LocalizedMsgBox("Category can not be Empty")
                Exit Sub
            End If


            sql = " select count(ID) FROM Setup_Reservation_Category where  Category=@Category "
            cmd = New SqlCommand(sql, con) : cmd.Parameters.AddWithValue("@Category", T_Category.Text.ToString) : adp = New SqlDataAdapter(cmd)
            Dim dt51 As New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt51)
            con.Close()
            ' The count is read back from the first cell of DG1, not from the DataTable itself.
            DG1.DataSource = dt51
            Dim count As String
            count = DG1.Item(0, 0).Value.ToString

            ' The count is compared as text, so "0" means no match; an existing "VIP" gives "1"
            ' and the insert is skipped.
            If count <> "0" Then
                LocalizedMsgBox("Category Already Exists!")
                Exit Sub
            End If

            sql = "insert into Setup_Reservation_Category ( Category) values (@Category)"
            cmd = New SqlCommand(sql, con) : cmd.Parameters.AddWithValue("@Category", T_Category.Text.ToString) : con.Open() : cmd.ExecuteNonQuery() : con.Close()


            LocalizedMsgBox("Entry succeffuly Saved")

            load_grid()

        Catch ex As Exception
            con.Close()
            LocalizedMsgBox(ex.Message)
        End Try


    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try

            If T_Category.Text = "" Then
                LocalizedMsgBox("Category can not be Empty")
                Exit Sub
            End If


            '****************CONFIRM UPDATE
            Select Case LocalizedMsgBox("Are you sure you want to Update the Category Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !")
                Case MsgBoxResult.Yes
                    ' Leaves out the row's own old name, so saving "VIP" unchanged counts 0 and
                    ' goes ahead, while renaming "VIP" to an existing "Suite" counts 1 and stops.
                    sql = " select count(ID) FROM Setup_Reservation_Category where  Category=@Category and Category<>@OldCategory "
                    cmd = New SqlCommand(sql, con) : cmd.Parameters.AddWithValue("@Category", T_Category.Text.ToString)
                    ' The old name comes from column index 1 of the selected row, the same cell
                    ' the click handler copies into the text box.
                    cmd.Parameters.AddWithValue("@OldCategory", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open() : Dim existing As Integer = CInt(cmd.ExecuteScalar()) : con.Close()
                    If existing > 0 Then
                        LocalizedMsgBox("Category Already Exists!")
                        Exit Sub
                    End If
                    ' Rows are matched by name, not by ID, so every row holding the old name is
                    ' renamed.
                    sql = "Update Setup_Reservation_Category set  Category=@NewCategory where  Category= @OldCategory"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@NewCategory", T_Category.Text.ToString)
                    cmd.Parameters.AddWithValue("@OldCategory", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open() : cmd.ExecuteNonQuery() : con.Close()
            End Select

            ' Runs whether the user answered Yes or No, so the text box is cleared either way.
            load_grid()

            B_Delete.Visible = False
            B_Update.Visible = False
        Catch ex As Exception
            con.Close()
            LocalizedMsgBox(ex.Message)
        End Try

    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try

            '****************CONFIRM DELETE
            Select Case LocalizedMsgBox("Are you sure you want to Delete the Category Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
                Case MsgBoxResult.Yes
                    ' Deletes by name, so every row with the selected name is removed.
                    sql = " Delete Setup_Reservation_Category  where  Category= @Category"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Category", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open() : cmd.ExecuteNonQuery() : con.Close()
            End Select
        Catch ex As Exception
            con.Close()
            LocalizedMsgBox(ex.Message)
        End Try

        ' Sits after the Try block, so the grid reloads and the buttons hide even when the user
        ' cancels or the delete fails.
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub


    Private Sub T_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Category.KeyPress
        ' Character code 39 is the apostrophe; marking it handled keeps it out of the text box.
        If Asc(e.KeyChar) = 39 Then e.Handled = True Else e.Handled = False
    End Sub

    Private Sub T_Category_TextChanged(sender As Object, e As EventArgs) Handles T_Category.TextChanged

    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click on the last grid row does nothing, so that row never fills the text box or shows
        ' the buttons.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then

        Else
            B_Delete.Visible = True
            B_Update.Visible = True
            T_Category.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub
End Class
