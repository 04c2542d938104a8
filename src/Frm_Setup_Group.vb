' Maintains the Setup_Group table of client groups and their discounts: the grid lists live rows,
' and the buttons add, update or soft-delete a row. A grid click copies the chosen row into
' T_Group and T_Discount, records its name in Old_Name and shows the update and delete buttons, so
' those actions depend on a click coming first. Every action shares one connection, opening it
' around each command and closing it after. Each action then calls load_grid, which reloads the
' list and empties the edit boxes. An update also carries the group's new name and discount over
' to matching rows of the clients table.
Imports System.Data.SqlClient

Public Class Frm_Setup_Group
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Name of the group as it was when its row was clicked; the update compares it with the edited
    ''' name to decide whether clients must be renamed.
    ''' </summary>
    Dim Old_Name As String
    Private Sub Frm_Setup_Group_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry in the application's appSettings.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        load_grid()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Sub load_grid()
        ' Only rows with Delete_Flag '0' are listed, so soft-deleted groups drop out of view.
        sql = " select Groups as [Group],ID,Discount FROM Setup_Group where Delete_Flag='0' order by Groups ASC "

        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' The code reads column 2 as the row ID everywhere else, so that column is hidden from
        ' view.
        DG.Columns(2).Visible = False
        ' Clearing here means every add, update and delete leaves the form blank and ready for a
        ' new entry.
        T_Discount.Clear()
        T_Group.Clear()
        T_Group.Focus()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If T_Group.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Group can not be Empty")
            Exit Sub
        End If
        If T_Discount.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Discount can not be Empty")
            Exit Sub
        End If

        ' Only live rows are counted, so a name left by a deleted group can be added again as a
        ' new row.
        sql = " select count(ID)FROM Setup_Group where Groups=@Groups and delete_flag='0'"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Groups", T_Group.Text.ToString)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        ' The count is read back through the DG1 grid, whose first cell holds the single value the
        ' query returns.
        DG1.DataSource = dt2
        Dim ck1 As String = DG1.Item(0, 0).Value.ToString
        ' The add is refused whenever the count is not "0".
        If Not ck1 = "0" Then
            Cls_Other_Functions.LocalizedMsgBox("Group Already Exists!")
            Exit Sub
        End If

        ' New rows go in as live with Delete_Flag '0'; no ID is given here.
        sql = "insert into Setup_Group (Groups,Discount,Delete_Flag) values (@Groups,@Discount,'0')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Groups", T_Group.Text)
        cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
        load_grid()
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        ' Confirmation comes before the checks, so answering No skips them altogether.
        Dim result = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Group Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Update !")
        If result = MsgBoxResult.Yes Then
            If T_Group.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Group can not be Empty")
            ElseIf T_Discount.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Discount can not be Empty")
            ElseIf Group_Taken() Then
                Cls_Other_Functions.LocalizedMsgBox("Group Already Exists!")
            Else

                sql = "Update Setup_Group set Groups=@Groups,Discount=@Discount where ID=@ID"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Groups", T_Group.Text)
                cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
                cmd.Parameters.AddWithValue("@ID", DG.Item(2, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' Rows carrying the old name are moved to the new one. This must run before the
                ' discount update below, which matches clients by the new name; in the other
                ' order, renamed clients would keep their old discount.
                If Not Old_Name = T_Group.Text Then
                    sql = "Update clients set  groups =@NewGroup where groups =@OldGroup "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@NewGroup", T_Group.Text)
                    ' If Old_Name is Nothing, an empty string is sent in its place.
                    cmd.Parameters.AddWithValue("@OldGroup", If(Old_Name, ""))
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
                ' Every client in the group gets the group discount, overwriting any value they
                ' held.
                sql = "Update clients set Fidelity_Discount =@Discount where groups =@Groups "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
                cmd.Parameters.AddWithValue("@Groups", T_Group.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        End If

        ' This runs even when the answer is No, a field is empty or the name is taken, so the edit
        ' boxes are cleared and the buttons hidden either way.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    ' Another live group already has the name being saved over the selected one.
    Function Group_Taken() As Boolean
        cmd = New SqlCommand("select count(ID) FROM Setup_Group where Groups=@Groups and delete_flag='0' and ID<>@ID", con)
        cmd.Parameters.AddWithValue("@Groups", T_Group.Text)
        cmd.Parameters.AddWithValue("@ID", DG.Item(2, DG.SelectedRows(0).Index).Value.ToString)
        con.Open()
        ' For example, if the selected row is ID 5, it is renamed Gold, and live ID 7 is already
        ' Gold, the count is 1 and the function returns True.
        Dim dup As Integer = CInt(cmd.ExecuteScalar())
        con.Close()
        Return dup > 0
    End Function

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim result = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Group Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If result = MsgBoxResult.Yes Then
                ' Delete only flags the row and stamps the time and user, so the record stays in
                ' the table and no clients row is changed.
                sql = " Update Setup_Group Set Delete_Flag='1',Delete_Date='" & Now & "',Delete_User =@User where ID=@ID"
                cmd = New SqlCommand(sql, con)
                ' The user name is read from the login form's user box and upper-cased.
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG.Item(2, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.Message)
        Finally
            ' Closing again here leaves the connection shut even when a command fails after Open,
            ' so load_grid can open it next.
            con.Close()
        End Try
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        If Not DG.SelectedRows(0).Index = DG.RowCount - 1 Then           'AVOID ENTRY LAST EMPTY ROW 
            B_Delete.Visible = True
            B_Update.Visible = True
            ' The code reads column 1 as the group name and column 3 as the discount.
            T_Group.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            Old_Name = T_Group.Text
            T_Discount.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString


        End If
    End Sub

    Private Sub T_Group_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Group.KeyPress
        'IGNORE ' CHARACTER 
        If Asc(e.KeyChar) = 39 Then   'ASC OF ' IS 39
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Discount.KeyPress

        ' Backspace is passed through untouched, so digits can always be removed.
        If Not e.KeyChar = ChrW(Keys.Back) Then

            If Char.IsNumber(e.KeyChar) Then

                ' The key is checked at the caret, in place of any selection: "10" then "5" at
                ' the end gives 105 and is refused, while "10" then "0" gives 100 and is accepted.
                If CDbl(T_Discount.Text.Remove(T_Discount.SelectionStart, T_Discount.SelectionLength).Insert(T_Discount.SelectionStart, e.KeyChar.ToString)) <= 100 Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If

            Else
                ' Anything that is not a digit is refused, so typing alone yields whole numbers no
                ' greater than 100.
                e.Handled = True
            End If

        End If
    End Sub

    Private Sub T_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Discount.TextChanged


    End Sub
End Class
