' Windows Form for maintaining service accounts in Setup_Accounts_Services: it lists rows not
' flagged as deleted, adds new accounts, edits names, balances and the money-transfer flag,
' soft-deletes accounts, and opens an account statement. load_grid reloads the grid and clears the
' inputs; it runs on load and after each add, update or delete. A grid click copies the chosen row
' into the input boxes and keeps its balance in Balance. The update handler compares that saved
' balance with the edited one to write an adjustment row to Service_Account_Statement. All
' commands share the con field, which is opened and closed around each execution.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Accounts_Services
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' Balance text as it was when a grid row was last clicked; B_Update_Click_1 compares it with
    ''' the edited box to decide whether to record an adjustment.
    ''' </summary>
    Dim Balance As String
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.Close()
    End Sub

    Private Sub Frm_Accounts_Services_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is taken by position from the first appSettings entry, so the
        ' order of keys in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ''''''''''''''''''''access right'''''''''''
        If Frm_Login.T_Access_Right.Text = "2" Then
            T_Account_Balance.Enabled = True
        Else
            T_Account_Balance.Enabled = False
        End If

        ' This is an exact, case-sensitive match on "True"; any other value hides the box and
        ' unchecks it, so new accounts are saved with Money_Transfer "0".
        If ConfigurationManager.AppSettings.Get("Money Transfer Module") = "True" Then
            CB_Money_Transfer.Visible = True
        Else
            CB_Money_Transfer.Visible = False
            CB_Money_Transfer.Checked = False
        End If

        load_grid()
    End Sub

    Sub load_grid()
        ' Soft-deleted rows (delete_flag '1') are excluded here, so deleting an account only hides
        ' it from this grid.
        sql = " select  ID, Account, Balance,Money_Transfer FROM Setup_Accounts_Services where delete_flag ='0' order by ID ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG.DataSource = dt
        ' The handlers read grid columns 1 to 4 as ID, Account, Balance and Money_Transfer, so
        ' index 4 is the flag column being hidden.
        DG.Columns(4).Visible = False

        ' Clearing T_ID makes B_Statement refuse until a row is clicked again.
        T_ID.Clear()
        T_Account_Balance.Clear()
        T_Name.Clear()
        T_Name.Focus()
        CB_Money_Transfer.Checked = False

    End Sub


    Private Sub B_Update_Click(sender As Object, e As EventArgs)
        Try
            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !") = MsgBoxResult.Yes Then

                sql = "Update Setup_Accounts_Services set Account=@Account where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Account", T_Name.Text)
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If
        Catch

        End Try
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
        B_Statement.Visible = False
    End Sub

    Private Sub B_Delete_Click(sender As Object, e As EventArgs)
        Try
            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !") = MsgBoxResult.Yes Then

                sql = " update Setup_Accounts_Services set delete_Flag='1',delete_user=@User,delete_date='" & Now & "'  where id=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch

        End Try
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
        B_Statement.Visible = False
    End Sub

    Private Sub DG_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' Clicks are ignored when the selected row is the grid's last row, so the buttons and
        ' boxes stay as they were.
        If DG.SelectedRows(0).Index <> DG.RowCount - 1 Then


            B_Delete.Visible = True
            B_Update.Visible = True
            B_Statement.Visible = True

            T_Name.Text = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString
            T_Account_Balance.Text = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString
            ' Snapshot of the stored balance, used later as balance_before and as the base for the
            ' adjustment amount.
            Balance = T_Account_Balance.Text

            ' The flag is compared as text after Trim, so padded values such as "1 " still count
            ' as checked.
            If DG.Item(4, DG.SelectedRows(0).Index).Value.ToString.Trim = "1" Then
                CB_Money_Transfer.Checked = True
            Else
                CB_Money_Transfer.Checked = False
            End If

            T_ID.Text = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString

        End If
    End Sub

    Private Sub B_Close1_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub T_Account_Balance_TextChanged(sender As Object, e As EventArgs) Handles T_Account_Balance.TextChanged

    End Sub

    Private Sub T_Account_Balance_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Account_Balance.KeyPress

        ' Lets through digits, backspace (8), '.' (46) and '-' (45); every other key is swallowed.
        ' For example, "-" is accepted in an empty box but rejected after "12", and a second "."
        ' is rejected once "3.5" is typed.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_Account_Balance.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If
            If e.KeyChar = "." Then
                If T_Account_Balance.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If

            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Deleting sets delete_Flag to '1' with the upper-cased user and the current time, keeping the
    ''' row in the table. Whether or not it succeeds, the grid is reloaded and the action buttons
    ''' are hidden until another row is clicked.
    ''' </summary>
    Private Sub B_Delete_Click_1(sender As Object, e As EventArgs) Handles B_Delete.Click
        Try
            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !") = MsgBoxResult.Yes Then

                sql = " update Setup_Accounts_Services set delete_Flag='1',delete_user=@User,delete_date=@Date  where id=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Date", Now)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If
        Catch ex As Exception
            ' Closes the shared connection so the next command can open it again, then shows the
            ' error text.
            con.Close()
            MsgBox(ex.Message)
        End Try
        load_grid()

        B_Delete.Visible = False
        B_Update.Visible = False
        B_Statement.Visible = False
    End Sub

    Private Sub B_Add_Click_1(sender As Object, e As EventArgs) Handles B_Add.Click
        Try

            ' Exit Sub inside the Try skips load_grid, so the typed values stay on screen for
            ' correction.
            If T_Name.Text = "" Then
                MsgBox("Account Name is mandatory")
                Exit Sub
            End If

            Dim Money_Transfer As String
            If CB_Money_Transfer.Checked = True Then
                Money_Transfer = "1"
            Else
                Money_Transfer = "0"
            End If


            ' A new account always starts with balance '0', whatever the balance box holds; the
            ' flag is written as the literal '1' or '0' taken from the checkbox.
            sql = "insert into Setup_Accounts_Services (Account,Balance,Money_Transfer,Delete_Flag) 
                values (@Account,'0','" & Money_Transfer & "','0')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Account", T_Name.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            load_grid()

        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub B_Update_Click_1(sender As Object, e As EventArgs) Handles B_Update.Click
        Try


            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update the Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Update !") = MsgBoxResult.Yes Then
                ' Validation runs only after the user confirms, and Exit Sub leaves the boxes and
                ' buttons untouched so the entry can be fixed.
                If T_Name.Text = "" Then
                    MsgBox("Account Name is mandatory")
                    Exit Sub
                End If
                If T_Account_Balance.Text = "" Then
                    MsgBox("Account Balance is mandatory")
                    Exit Sub
                End If
                Dim Money_Transfer As String
                If CB_Money_Transfer.Checked = True Then
                    Money_Transfer = "1"
                Else
                    Money_Transfer = "0"
                End If


                sql = "Update Setup_Accounts_Services set 
                        Account=@Account
                        ,Balance=@Balance,Money_Transfer ='" & Money_Transfer & "' 
                        where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Account", T_Name.Text)
                cmd.Parameters.AddWithValue("@Balance", T_Account_Balance.Text)
                ' The row ID comes from the grid's current selection, not from T_ID.
                cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' Text comparison against the snapshot taken at the grid click. Example: Balance
                ' "500" edited to "350" gives Amount 150 and goes to the deduct branch, writing
                ' Credit 150, before 500, after 350. Edited to "650", it gives Amount -150, which
                ' the Else branch turns into a Debit of 150.
                If Balance <> T_Account_Balance.Text Then
                    Dim Amount As String
                    Dim Ref As String

                    ' CDbl parses with the current culture, while the amount is written with the
                    ' invariant culture, so the stored amount always uses '.' as its decimal
                    ' separator.
                    Amount = CDbl(Balance) - CDbl(T_Account_Balance.Text)
                    If CDbl(Balance) > CDbl(T_Account_Balance.Text) Then
                        Ref = "Deduct Adjustment-" & Frm_Login.T_USER.Text.ToUpper
                        ' The account row has already been updated at this point; if this insert
                        ' fails, the Catch reports it without reversing that update.
                        sql = " Insert Into Service_Account_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values " &
                       "(@Date,'0',@Amount,@Before,@After,@Ref ,@A_ID,'0','0','3')"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Date", Now)
                        cmd.Parameters.AddWithValue("@Amount", CDbl(Amount).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        cmd.Parameters.AddWithValue("@Before", Balance)
                        cmd.Parameters.AddWithValue("@After", T_Account_Balance.Text)
                        cmd.Parameters.AddWithValue("@Ref", Ref)
                        cmd.Parameters.AddWithValue("@A_ID", T_ID.Text)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()
                    Else
                        ' Flips the negative difference so the debit is stored as a positive
                        ' amount.
                        Amount = CDbl(Amount) * -1
                        Ref = "Add Adjustment-" & Frm_Login.T_USER.Text.ToUpper
                        sql = " Insert Into Service_Account_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values " &
                       "(@Date,@Amount,'0',@Before,@After,@Ref ,@A_ID,'0','0','3')"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Date", Now)
                        cmd.Parameters.AddWithValue("@Amount", CDbl(Amount).ToString(System.Globalization.CultureInfo.InvariantCulture))
                        cmd.Parameters.AddWithValue("@Before", Balance)
                        cmd.Parameters.AddWithValue("@After", T_Account_Balance.Text)
                        cmd.Parameters.AddWithValue("@Ref", Ref)
                        cmd.Parameters.AddWithValue("@A_ID", T_ID.Text)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                    End If
                End If
            End If
        Catch ex As Exception
            con.Close()
            MsgBox(ex.Message)
        End Try
        ' Runs after success, cancel and caught errors alike, so the grid always reflects the
        ' table and the selection is cleared.
        load_grid()
        B_Delete.Visible = False
        B_Update.Visible = False
        B_Statement.Visible = False
    End Sub

    Private Sub B_Statement_Click(sender As Object, e As EventArgs) Handles B_Statement.Click
        ' T_ID is filled only by a grid click and cleared by load_grid, so a statement needs a
        ' selected, saved account.
        If T_ID.Text = "" Then
            MsgBox("Need to save the account first")
            Exit Sub
        End If
        Frm_Reports_Service_Account_Statement.T_A_ID.Text = T_ID.Text
        ' The report receives the balance box text, which may hold an edit that has not been saved
        ' yet.
        Frm_Reports_Service_Account_Statement.T_Account_Balance.Text = T_Account_Balance.Text
        Frm_Reports_Service_Account_Statement.T_NAME.Text = T_Name.Text
        Frm_Reports_Service_Account_Statement.Show()
    End Sub
End Class
