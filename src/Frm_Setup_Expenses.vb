' Maintains the Setup_Expense table through one form. On load it localizes the form, builds the
' shared connection and fills grid DG with all expenses sorted by name. Clicking a grid row copies
' its name and category into the text boxes and shows the update and delete buttons. Those buttons
' act on the name in the selected row, then reload the grid and hide themselves again. Adding
' first checks that the name is new.
Imports System.Data.SqlClient
Public Class Frm_Setup_Expenses
    Dim sql As String
    ''' <summary>
    ''' Created once in the Load handler and reused by every handler, which opens it and closes it
    ''' around each command.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Called after load, insert, update and delete, so the form returns to empty entry boxes with
    ''' focus on the expense box.
    ''' </summary>
    Sub load_grid()
        sql = " select Expense, Category FROM Setup_EXPENSE order by EXPENSE ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)

        Dim dt As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        T_Expense.Clear()
        T_Category.Clear()
        T_Expense.Focus()
    End Sub
    Private Sub Frm_Setup_Expenses_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' Must run before load_grid, which opens this connection; Get(0) takes the first
        ' appSettings entry.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        load_grid()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try


            ' Only the expense name is required; an empty category box is saved as an empty
            ' string.
            If T_Expense.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Expense type is mandatory")
            Else
                sql = " select count(ID)FROM Setup_Expense where Expense=@Expense "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", T_Expense.Text.ToString())
                adp = New SqlDataAdapter(cmd)

                Dim dT1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dT1)
                con.Close()
                DG1.DataSource = dT1
                ' The count is read back through the hidden grid DG1, cell (0,0); any value other
                ' than "0" blocks the insert.
                Dim count As String = DG1.Item(0, 0).Value.ToString
                If count <> "0" Then
                    Cls_Other_Functions.LocalizedMsgBox("Expense Already Exists!")
                Else
                    sql = "insert into Setup_Expense (Expense,Category) values (@Expense,@Category)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Expense", T_Expense.Text)
                    cmd.Parameters.AddWithValue("@Category", T_Category.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Cls_Other_Functions.LocalizedMsgBox("Entry succeffuly Saved")
                    load_grid()
                End If
            End If

        Catch ex As Exception
            ' Closing here lets later handlers reopen the shared connection after a failure.
            con.Close()
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub B_Update_Click(sender As Object, e As EventArgs) Handles B_Update.Click
        Try
            ' The second button, No, is the default, so pressing Enter cancels.
            Dim dgRes As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Expense Entry ?", vbCritical + vbYesNo + vbDefaultButton2, "Confirm Update !")

            If dgRes = MsgBoxResult.Yes Then
                ' Rows are matched on the old name from the selected row, so every row with that
                ' name is changed, unless another entry already has the new name.
                sql = "Update Setup_Expense set Expense=@Expense, Category=@Category where Expense= @OldExpense and not exists (select 1 from Setup_Expense where Expense=@Expense and Expense<>@OldExpense)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", T_Expense.Text)
                cmd.Parameters.AddWithValue("@Category", T_Category.Text)
                cmd.Parameters.AddWithValue("@OldExpense", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                Dim updated As Integer = cmd.ExecuteNonQuery()
                con.Close()
                If updated = 0 Then
                    Cls_Other_Functions.LocalizedMsgBox("Expense Already Exists!")
                End If
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Runs whether or not the user confirmed. It sits outside the Try, so this handler does
        ' not catch a failure here.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            Dim dgRes As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Expense Entry ?", vbCritical + vbYesNo + vbDefaultButton2, "Confirm Delete !")

            If dgRes = MsgBoxResult.Yes Then
                ' Every row with the selected name is removed, not only the clicked row.
                sql = " Delete Setup_Expense  where Expense= @Expense"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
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

    Private Sub T_Expense_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Expense.KeyPress
        ' Code 39 is the single quote; marking the key handled keeps it out of the box.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub DG_CellContentClick_1(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        ' When the selected row is the grid's last row, nothing is filled and the buttons stay
        ' hidden.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
        Else
            B_Delete.Visible = True
            B_Update.Visible = True
            ' Column 1 is read as the expense name and column 2 as the category; the update and
            ' delete handlers read the same column 1 as the name to match.
            T_Expense.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString
            T_Category.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
        End If
    End Sub

    Private Sub T_Category_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Category.KeyPress
        ' Same rule as the expense box: single quotes are not entered.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

End Class
