' Maintains the gym membership catalogue stored in the Setup_Gym_Membership table by adding,
' editing and soft-deleting rows through one shared connection. The Load handler builds the
' connection and fills the grid, and Add, Update and Delete each refresh the grid afterwards.
' Clicking a grid row copies its values into the text boxes and stores its ID in M_ID, which
' Update and Delete then use as their target. Rows flagged as deleted stay in the table but are
' filtered out of the grid and out of the duplicate-title check.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Gym_Membership
    ''' <summary>
    ''' The sql, cmd and adp fields are reused by every handler, so each handler overwrites them
    ''' before running its own command.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Holds the ID of the row last clicked in the grid. It stays Nothing until a row is clicked.
    ''' </summary>
    Dim M_ID As String


    Private Sub CB_Recurrent_Type_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles CB_Type.KeyPress
        ' Swallowing every keystroke means the type can only be chosen from the list, so the text
        ' comparisons below only ever see list values.
        e.Handled = True
    End Sub

    Private Sub CB_Recurrent_Type_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Type.SelectedIndexChanged
        ' Only "Days/Week" needs a user-entered period. The other two types clear the box because
        ' Add and Update write a fixed Period for them.
        If CB_Type.Text = "One Time" Then
            L_Period.Visible = False
            T_Period.Visible = False
            T_Period.Clear()
        ElseIf CB_Type.Text = "Days/Week" Then
            L_Period.Visible = True
            T_Period.Visible = True
            L_Period.Text = "# Of Days"
        ElseIf CB_Type.Text = "Full Month" Then
            L_Period.Visible = False
            T_Period.Visible = False
            T_Period.Clear()
        End If
    End Sub

    Private Sub Frm_Setup_Gym_Membership_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Uses the first appSettings entry as the connection string. This must run before
        ' Load_Grid, which opens con.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Load_Grid()
    End Sub

    Private Sub T_Group_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Membership.KeyPress
        ' Blocks the apostrophe (ASCII 39) in the title.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub T_Period_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Period.KeyPress
        ' Accepts digits, backspace (8) and a minus sign (45), and accepts the minus only while
        ' the box is empty. For example, typing "-" then "5" gives "-5", but a "-" typed after "5"
        ' is dropped.
        If (Char.IsNumber(e.KeyChar)) Or (Asc(e.KeyChar) = 8) Or (Asc(e.KeyChar) = 45) Then
            If (Asc(e.KeyChar) = 45) Then
                If T_Period.Text = "" Then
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
    Private Sub T_Price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Price.KeyPress
        If (Char.IsNumber(e.KeyChar)) Or (Asc(e.KeyChar) = 8) Or (Asc(e.KeyChar) = 45) Then
            If (Asc(e.KeyChar) = 45) Then
                If T_Price.Text = "" Then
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

    Private Sub B_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click

        ' The checks run in order and only the first failing one is reported. Month is not
        ' required for "One Time".
        If T_Membership.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Membership Title is mandatory")
        ElseIf CB_Type.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Membership Type is mandatory")
        ElseIf CB_Type.Text = "Days/Week" And T_Period.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("# Of Days is mandatory")
        ElseIf T_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Price is mandatory")
        ElseIf T_Month.Text = "" And CB_Type.Text <> "One Time" Then
            Cls_Other_Functions.LocalizedMsgBox("Month is mandatory")
        Else

            ' Counts rows that are not deleted and have the same title, so a soft-deleted title
            ' can be reused.
            sql = " select count(ID)FROM Setup_Gym_Membership where Membership=@Membership and delete_flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Membership", T_Membership.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            ' The count is shown in the helper grid DG1 and read back from its first cell.
            DG1.DataSource = dt
            Dim thecount As String
            thecount = DG1.Item(0, 0).Value.ToString
            If thecount <> "0" Then
                Cls_Other_Functions.LocalizedMsgBox("Membership Already Exists!")
            Else
                ' Period is fixed per type: "One Time" stores '1' and "Full Month" stores '7'.
                ' "Days/Week" stores the typed value, for example 3. The @Period parameter is
                ' still added for the first two types but their SQL does not use it.
                If CB_Type.Text = "One Time" Then
                    sql = "insert into Setup_Gym_Membership (Membership,Type,Period,Price,Month,Delete_Flag) values (@Membership,@Type,N'1',@Price,@Month,'0')"
                Else
                    If CB_Type.Text = "Full Month" Then
                        sql = "insert into Setup_Gym_Membership (Membership,Type,Period,Price,Month,Delete_Flag) values (@Membership,@Type,N'7',@Price,@Month,'0')"
                    Else
                        sql = "insert into Setup_Gym_Membership (Membership,Type,Period,Price,Month,Delete_Flag) values (@Membership,@Type,@Period,@Price,@Month,'0')"
                    End If
                End If
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Membership", T_Membership.Text)
                cmd.Parameters.AddWithValue("@Type", CB_Type.Text)
                cmd.Parameters.AddWithValue("@Period", T_Period.Text)
                cmd.Parameters.AddWithValue("@Price", T_Price.Text)
                cmd.Parameters.AddWithValue("@Month", T_Month.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
                ' The grid is reloaded before the boxes are cleared, so the new row appears
                ' straight away.
                Load_Grid()
                Clear_Boxes()
            End If
        End If
    End Sub
    Public Sub Load_Grid()
        ' The grid shows only rows whose delete_flag is '0', sorted by title.
        sql = "Select Membership,Type,Period,Price,id,Month from Setup_Gym_Membership where delete_flag='0' order by Membership asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' Column index 5 of the result is Month.
        DG.Columns(5).Visible = False
    End Sub


    Public Sub Clear_Boxes()
        T_Membership.Clear()
        T_Month.Clear()
        T_Period.Clear()
        T_Price.Clear()
        CB_Type.Text = ""
    End Sub

    Private Sub DG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' Ignores a click on the grid's last row. DG.SelectedRows(0) assumes that a row is
        ' selected.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            B_Delete.Visible = True
            B_Update.Visible = True
            ' Copies cells 1 to 6 of the selected row into the edit boxes, taking the row ID from
            ' cell 5 into M_ID.
            T_Membership.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            CB_Type.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            T_Period.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            T_Price.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString
            M_ID = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
            T_Month.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub

    Private Sub B_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Update.Click
        Try
            ' The confirmation defaults to No (DefaultButton2), so pressing Enter does not update.
            Dim result2 = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Update !")
            If result2 = MsgBoxResult.Yes Then
                ' Update does not repeat the Month check or the duplicate-title check that Add
                ' performs.
                If T_Membership.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Membership Title is mandatory")
                ElseIf CB_Type.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Membership Type is mandatory")
                ElseIf CB_Type.Text = "Days/Week" And T_Period.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("# Of Days is mandatory")
                ElseIf T_Price.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Price is mandatory")
                Else
                    sql = "Update Setup_Gym_Membership set Membership=@Membership,Type=@Type,Period=@Period,Price=@Price,Month=@Month where ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Membership", T_Membership.Text)
                    cmd.Parameters.AddWithValue("@Type", CB_Type.Text)
                    ' Uses the same period mapping as Add: "One Time" gives "1", "Full Month"
                    ' gives "7", and any other type uses T_Period.
                    cmd.Parameters.AddWithValue("@Period", If(CB_Type.Text = "One Time", "1", If(CB_Type.Text = "Full Month", "7", T_Period.Text)))
                    cmd.Parameters.AddWithValue("@Price", T_Price.Text)
                    cmd.Parameters.AddWithValue("@Month", T_Month.Text)
                    ' Falls back to an empty string when no row has been clicked since the form
                    ' opened.
                    cmd.Parameters.AddWithValue("@ID", If(M_ID, ""))
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the connection even if the command threw. Closing a connection that is
            ' already closed does nothing.
            con.Close()
        End Try
        ' Runs whether or not the update succeeded and hides both edit buttons, so another row has
        ' to be clicked before the next update or delete.
        Load_Grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        Try
            Dim result2 = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If result2 = MsgBoxResult.Yes Then
                ' Performs a soft delete: the row keeps its data but gets Delete_Flag '1', so
                ' Load_Grid and Add's duplicate check no longer see it.
                sql = " Update Setup_Gym_Membership Set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User =@Delete_User where ID= @ID"
                cmd = New SqlCommand(sql, con)
                ' The deletion time is stored as text in the current culture's date format. The
                ' user name is taken in upper case from the login form's user box.
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", If(M_ID, ""))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            con.Close()
        End Try
        Load_Grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Close.Click
        Me.Close()
    End Sub

    Private Sub T_Month_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Month.KeyPress
        ' Uses the same digit, backspace and leading-minus rule as T_Period and T_Price.
        If (Char.IsNumber(e.KeyChar)) Or (Asc(e.KeyChar) = 8) Or (Asc(e.KeyChar) = 45) Then
            If (Asc(e.KeyChar) = 45) Then
                If T_Month.Text = "" Then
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
