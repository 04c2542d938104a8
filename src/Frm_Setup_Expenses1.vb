' Maintains the Setup_Expense table of expense names through a form: a grid lists the names, a
' text box takes a name, and buttons add, rename or delete one. The connection built in Load is
' kept in a field and opened and closed around each statement, while every handler overwrites the
' shared sql, cmd and adp fields. Clicking a grid row copies its name into the text box and shows
' the update and delete buttons, which hide again after either one runs. Each write is followed by
' load_grid, which refreshes the grid and resets the text box.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Setup_Expenses1

    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills DG with every expense name sorted ascending, then empties and focuses the text box so
    ''' the next entry starts clean; the add, update and delete handlers rely on it to reset the
    ''' input after each change.
    ''' </summary>
    Sub load_grid()
        sql = " select Expense as [EXPENSE] FROM Setup_EXPENSE order by EXPENSE ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        T_Expense.Clear()
        T_Expense.Focus()
    End Sub
    Private Sub Frm_Setup_Expenses_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry, so the order of entries in the
        ' config file matters; con must be set here before load_grid runs.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Call load_grid()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        '-------------- add ----------------
        Try
            If T_Expense.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Expense can not be Empty")
            Else
                '----------------check if this ExpenseType is already exists ----------------
                sql = " select count(ID)FROM Setup_Expense where Expense=@Expense "
                ' The duplicate count uses the text as typed, while the insert below stores it
                ' upper-cased; the count returns a single row, read back from the first cell of
                ' DG1.
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", T_Expense.Text.ToString)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG1.DataSource = dt
                Dim t1 As String = DG1.Item(0, 0).Value.ToString
                ' Any nonzero count blocks the insert; for example a count of "1" shows the exists
                ' message and nothing is written.
                If t1 <> "0" Then
                    Cls_Other_Functions.LocalizedMsgBox("Expense Already Exists!")
                Else
                    sql = "insert into Setup_Expense (Expense) values (@Expense)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Expense", T_Expense.Text.ToString.ToUpper)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
                    Call load_grid()
                End If
            End If
        Catch ex As Exception
            ' The connection is closed only if it is open, since the failure may come before Open
            ' or after Close.
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub
    Private Sub B_Update_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Update.Click
        Try
            Dim mm As Object = "Are you sure you want to Update the Expense Entry ?"
            ' This is passed as the dialog's style argument; only a Yes result proceeds, so any
            ' other answer skips the whole change.
            Dim kk As Object = 276
            Dim ll As Object = "Confirm Update !"
            Dim result As Object = (Cls_Other_Functions.LocalizedMsgBox(mm, kk, ll))
            If result = MsgBoxResult.Yes And T_Expense.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Expense can not be Empty")
            ElseIf result = MsgBoxResult.Yes Then
                ' Excluding the old name lets an unchanged name be saved: renaming FUEL to FUEL
                ' counts 0 and goes on to the update.
                sql = " select count(ID)FROM Setup_Expense where Expense=@Expense and Expense<>@OldExpense "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", T_Expense.Text.ToString)
                ' The old name comes from column index 1 of the selected row; if no row is
                ' selected, SelectedRows(0) throws and the Catch shows the message.
                cmd.Parameters.AddWithValue("@OldExpense", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                Dim n As Integer = CInt(cmd.ExecuteScalar())
                con.Close()
                If n > 0 Then
                    Cls_Other_Functions.LocalizedMsgBox("Expense Already Exists!")
                Else
                    ' The match is by name, not ID, so every row holding the old name is renamed.
                    sql = "Update Setup_Expense set Expense=@NewExpense where Expense= @OldExpense"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@NewExpense", T_Expense.Text.ToString.ToUpper)
                    cmd.Parameters.AddWithValue("@OldExpense", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try
        ' This runs after the Try even on failure or a No answer, so the grid and text box reset
        ' and both buttons stay hidden until another row is clicked.
        Call load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete.Click
        Try
            Dim mm As Object = "Are you sure you want to Delete the Expense Entry ?"
            Dim kk As Object = 276
            Dim ll As Object = "Confirm Delete !"
            Dim result As Object = (Cls_Other_Functions.LocalizedMsgBox(mm, kk, ll))
            If result = MsgBoxResult.Yes Then
                ' The match is by name, so every row with that name is removed.
                sql = " Delete Setup_Expense  where Expense= @Expense"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            If con.State = ConnectionState.Open Then con.Close()
            MsgBox(ex.Message)
        End Try
        Call load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub
    Private Sub T_Expense_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles T_Expense.KeyPress
        ' Character code 39 is the apostrophe; marking the key handled keeps it out of the text
        ' box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
            Return
        End If
        e.Handled = False
    End Sub

    Private Sub DG_CellContentClick_1(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' A click on the grid's last row is ignored, leaving the buttons and the text box
        ' unchanged.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then
            B_Delete.Visible = True
            B_Update.Visible = True
            T_Expense.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub
End Class
