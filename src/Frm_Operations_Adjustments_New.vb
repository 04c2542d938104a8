' Records one manual debit or credit adjustment against a client, a supplier account or a bank
' account, and updates that party's stored balance. Load reads the settings, shows a provisional
' next adjustment number and fills the warehouse list. The type combo and the Load button send the
' user to a lookup form for the party, whose Ref_ID and Balance_Before this form then reads. Save
' checks the inputs, then inside one transaction takes the final number, rewrites the balance,
' appends a statement line and inserts the Adjustments row. The close prompt is skipped only after
' a successful save.
Imports System.Configuration
Imports System.Data.SqlClient
''' <summary>
''' Records one manual debit or credit adjustment. Ref_ID and Balance_Before are only cleared in
''' this class when the type changes, so they must be set from outside before Save is pressed.
''' </summary>
Public Class Frm_Operations_Adjustments_New
    ''' <summary>
    ''' These four ADO objects are shared by Load and Save and are replaced for each query rather
    ''' than reused.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim sender As Integer
    ''' <summary>
    ''' Set to 1 only after a successful save, so the Close call there does not ask the user to
    ''' confirm.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    ''' <summary>
    ''' DR and CR hold the amount text for the Adjustments row; whichever side was not chosen holds
    ''' "0".
    ''' </summary>
    Dim DR As String
    Dim CR As String
    ''' <summary>
    ''' Type label copied from CB_Type in Save and written to Adjustments.Ref.
    ''' </summary>
    Public Ref As String
    Public Ref_ID As String
    Public A_ID As String
    ''' <summary>
    ''' Kept as text. Save turns it into a number with CDbl or with late-bound subtraction, so it
    ''' must hold a numeric string when Save runs.
    ''' </summary>
    Public Balance_Before As String
    ''' <summary>
    ''' Also text. The Double results of the balance arithmetic are stored here as strings and
    ''' passed as SQL parameters.
    ''' </summary>
    Public Balance_After As String


    Private Sub Frm_Operations_Adjustments_New_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any other value, including the 0 set in Load, shows the Yes/No prompt. Answering No
        ' cancels the close.
        If Skip_Close_Confirmation <> 1 Then
            If MessageBox.Show("Are you Sure you want to Close?", "Close Confirmaiton", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then

            Else
                e.Cancel = True
            End If
        End If

    End Sub

    Private Sub Frm_Operations_Adjustments_New_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so the order of the
        ' entries in the config file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        Skip_Close_Confirmation = 0

        sql = " select max(A_ID) FROM Adjustments "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_DROP.DataSource = dt1

        ' DG_DROP is a hidden grid that only holds the max(A_ID) result. On an empty Adjustments
        ' table max returns NULL, which reads back as "", so numbering starts at 1. Otherwise the
        ' new number is max + 1, e.g. 41 gives 42. Save takes A_ID again inside its transaction.
        A_ID = DG_DROP.Item(0, 0).Value.ToString
        If A_ID = "" Then
            A_ID = "1"
        Else
            A_ID = CInt(A_ID) + 1
        End If


        ' The default warehouse is still written to the combo when the combo is hidden, so Save
        ' always sends a warehouse value.
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access codes "1", "2" and "4" may pick another warehouse. Every other user keeps
        ' the default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        ' The list is cleared first, so it holds only the rows read below.
        CB_Warehouse.Items.Clear()

        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt_Warehouse = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt_Warehouse)
        con.Close()

        ' On an empty Setup_warehouses table, Rows(0) throws on the first pass. The empty Catch
        ' then leaves the list empty and lets Load finish.
        Try
            Dim i As Int16 = 0
            Do
                CB_Warehouse.Items.Add(dt_Warehouse.Rows(i).ItemArray(0).ToString)
                i = i + 1
            Loop Until i = dt_Warehouse.Rows.Count
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' All typing is discarded, so the type can only be picked from the list. This keeps the text
    ''' equal to one of the values that Save and B_Load_Click compare against.
    ''' </summary>
    Private Sub CB_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Type.KeyPress
        e.Handled = True
    End Sub

    Private Sub T_Reason_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Reason.KeyPress
        ' The apostrophe (code 39) is blocked in the reason text. Every other key is accepted.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub T_Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Amount.KeyPress
        ' Digits, backspace (8) and the period (46) pass. For example, typing "12.5" works, but a
        ' second "." is dropped. Pasted text is not filtered here, and Save's IsNumeric check
        ' still applies.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If Me.T_Amount.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Opens the lookup form that matches the chosen type. The "Account" type uses the supplier
    ''' lookup receiver, which matches the Suppliers table that Save updates for that type.
    ''' </summary>
    Private Sub B_Load_Click(sender As Object, e As EventArgs) Handles BP_Load.Click
        If CB_Type.Text = "" Then
            Call Cls_Other_Functions.LocalizedMsgBox("Select the Adjustment Type First")
        ElseIf CB_Type.Text = "Client" Then
            Frm_LookUp.T_Receiver.Text = "Client Adjustment"
            Frm_LookUp.Show()
        ElseIf CB_Type.Text = "Account" Then
            Frm_LookUp.T_Receiver.Text = "Supplier Adjustment"

            Frm_LookUp.Show()
        ElseIf CB_Type.Text = "Bank Account" Then
            ' The bank lookup gets its receiver through a property, while the other lookup gets it
            ' through a text box.
            Frm_Lookup_Bank_Account.Receiver = "Adjustment"
            Frm_Lookup_Bank_Account.Show()

        End If
    End Sub

    Private Sub CB_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Type.SelectedIndexChanged
        ' A selection made for the previous type does not carry over.
        Ref_ID = ""
        Balance_Before = Nothing
        ' Both branches show Panel1, so only the prompt differs. Any type other than Client shows
        ' "Select Account".
        If CB_Type.Text = "Client" Then
            T_Name.Text = "Select Client"
            Panel1.Visible = True
        Else
            T_Name.Text = "Select Account"
            Panel1.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Checks run in this order: side, type, numeric amount, party for the chosen type, then
    ''' reason. The first failure shows a message and exits before the connection is opened.
    ''' </summary>
    Private Sub B_Save_Close_Click(sender As Object, e As EventArgs) Handles B_Save_Close.Click
        'If Debit or Credit is not selected
        If RB_CR.Checked = False And RB_DR.Checked = False Then
            Call Cls_Other_Functions.LocalizedMsgBox("Debit Or Credit Type should be selected")
            Exit Sub
        End If
        'If the Adjustment Type is not selected
        If CB_Type.Text = "" Then
            Call Cls_Other_Functions.LocalizedMsgBox("Adjustment Type should be selected")
            Exit Sub
        End If
        'If Amount is not selected
        If T_Amount.Text = "" Or Not IsNumeric(T_Amount.Text) Then
            Call Cls_Other_Functions.LocalizedMsgBox("Amount is mandatory")
            Exit Sub
        End If
        'if there is no Reference Id
        If Ref_ID = "" And CB_Type.Text = "Client" Then
            Call Cls_Other_Functions.LocalizedMsgBox("Client is mandatory")
            Exit Sub
        End If
        ' Ref_ID may be Nothing as well as "". Both count as missing here, because "=" on strings
        ' in Visual Basic treats Nothing as empty.
        If Ref_ID = "" And CB_Type.Text = "Account" Then
            Call Cls_Other_Functions.LocalizedMsgBox("Account is mandatory")
            Exit Sub
        End If

        If Ref_ID = "" And CB_Type.Text = "Bank Account" Then
            Call Cls_Other_Functions.LocalizedMsgBox("Bank Account is mandatory")
            Exit Sub
        End If
        ' An empty reason blocks the save. Apostrophes never reach it, because T_Reason_KeyPress
        ' blocks them.
        If T_Reason.Text = "" Then
            Call Cls_Other_Functions.LocalizedMsgBox(" Adjustment Reason is mandatory")
            Exit Sub

        End If

        ' Declared as Nothing before the Try, so the Catch can tell whether BeginTransaction ever
        ' ran.
        Dim tr As SqlTransaction = Nothing
        con.Open()
        Try
            tr = con.BeginTransaction()
            ' The number is read again under a range lock, so a second save waits for this one
            ' and then takes the next number.
            sql = " select max(A_ID) FROM Adjustments WITH (UPDLOCK, HOLDLOCK) "
            cmd = New SqlCommand(sql, con, tr)
            ' On an empty table, max returns DBNull, whose ToString is "", so the number starts at
            ' 1. Otherwise, for example, 57 becomes 58. This value replaces the one computed in
            ' Load.
            A_ID = cmd.ExecuteScalar().ToString
            If A_ID = "" Then
                A_ID = "1"
            Else
                A_ID = CInt(A_ID) + 1
            End If

        ' The type's branch writes the party's balance and statement line first. A type that
        ' matches none of the three branches writes only the Adjustments row.
        If CB_Type.Text = "Client" Then
            Ref = "Client"
            If RB_DR.Checked Then
                'increase customers balances on deposit
                Balance_After = CDbl(Balance_Before) + CDbl(T_Amount.Text)
                Balance_After = Math.Round(CDbl(Balance_After), 2)
                'Update Customer Account 
                sql = "Update Clients set Last_Transaction_Date='" & Now & "', account_balance= @Balance_After where id= @Ref_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
                'Insert Into Customer statement Start
                sql = " Insert Into Client_Statement ( Remarks,Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Remarks,@Warehouse,@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Adjustment',@Ref_ID,@A_ID,'5')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Remarks", T_Reason.Text)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
                ' If Balance_Before was never set, the parameter carries an empty string instead
                ' of Nothing.
                cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
            ElseIf RB_CR.Checked Then
                ' A client credit lowers the balance through late-bound subtraction of the two
                ' strings. For example, "100" minus "30.5" gives 69.5, which is then rounded to
                ' two places.
                Balance_After = Balance_Before - (T_Amount.Text)
                Balance_After = Math.Round(CDbl(Balance_After), 2)
                'Update Customer Account 
                sql = "Update Clients set Last_Transaction_Date='" & Now & "', account_balance= @Balance_After where id= @Ref_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
                'Insert Into Customer statement Start
                sql = " Insert Into Client_Statement ( Remarks,Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Remarks,@Warehouse,@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Adjustment',@Ref_ID,@A_ID,'5')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Remarks", T_Reason.Text)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
            End If

        ElseIf CB_Type.Text = "Bank Account" Then
            ' In the bank branch, a debit adds to the balance and a credit subtracts from it.
            ' Unlike the client and supplier branches, the result is stored without Math.Round.
            Ref = "Bank Account"

            If RB_DR.Checked Then
                Balance_After = CDbl(Balance_Before) + CDbl(T_Amount.Text)
                'increase Bank Account
                sql = "Update Setup_Accounts set balance= @Balance_After where id= @Ref_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
                'Insert Into  Bank Account statement 
                sql = " Insert Into Bank_History ( Warehouse, Remarks,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Modified_By ) values (@Warehouse,@Remarks,@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Adjustment',@Ref_ID,@A_ID,@Ref_ID,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Remarks", T_Reason.Text)
                cmd.Parameters.AddWithValue("@Entry_date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
            ElseIf RB_CR.Checked Then
                ' For example, balance "500" with a credit of "120" stores 380 in
                ' Setup_Accounts.balance.
                Balance_After = Balance_Before - (T_Amount.Text)
                'decrease Bank Account
                sql = "Update Setup_Accounts set balance= @Balance_After where id= @Ref_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
                'Insert Into  Bank Account statement 
                sql = " Insert Into Bank_History ( Warehouse,Remarks,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Modified_By) values (@Warehouse,@Remarks,@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Adjustment',@Ref_ID,@A_ID,@Ref_ID,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Remarks", T_Reason.Text)
                cmd.Parameters.AddWithValue("@Entry_date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
            End If

        ElseIf CB_Type.Text = "Account" Then
            ' For supplier accounts, the signs are the reverse of the client case. A debit lowers
            ' account_balance and a credit raises it.
            Ref = "Account"

            If RB_DR.Checked Then
                ' For example, Balance_Before "250" with a debit of "40.125" gives 209.875, which
                ' rounds to 209.88 before it is stored.
                Balance_After = Balance_Before - (T_Amount.Text)
                Balance_After = Math.Round(CDbl(Balance_After), 2)
                'debit  Supplier Account (salary or other account ) 
                sql = "Update Suppliers set account_balance= @Balance_After where id= @Ref_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
                'Insert Into Supplier statement

                sql = " Insert Into Supplier_Statement ( Remarks,Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values (@Remarks,@Warehouse,@Entry_date,@Amount,'0',@Balance_Before,@Balance_After,'Adjustment',@Ref_ID,@A_ID,'5')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Remarks", T_Reason.Text)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()

            ElseIf RB_CR.Checked Then
                ' For example, a credit of "15" on a balance of "-10" gives 5.
                Balance_After = CDbl(Balance_Before) + CDbl(T_Amount.Text)
                Balance_After = Math.Round(CDbl(Balance_After), 2)
                'Update Supplier Account 
                sql = "Update Suppliers set account_balance= @Balance_After where id= @Ref_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()
                'Insert Into Supplier statement

                sql = " Insert Into Supplier_Statement (Remarks,Warehouse, Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values (@Remarks,@Warehouse,@Entry_date,'0',@Amount,@Balance_Before,@Balance_After,'Adjustment',@Ref_ID,@A_ID,'5')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Remarks", T_Reason.Text)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", If(Balance_Before, ""))
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@Ref_ID", Ref_ID)
                cmd.Parameters.AddWithValue("@A_ID", A_ID)
                cmd.Transaction = tr
                cmd.ExecuteNonQuery()

            End If
        End If


        ' Main Adjustment
        If RB_CR.Checked Then
            ' The radio buttons decide which column of the Adjustments row gets the amount. The
            ' validation at the top guarantees that one of them is checked, so the Else branch
            ' means debit.
            CR = T_Amount.Text
            DR = "0"
        Else
            CR = "0"
            DR = T_Amount.Text
        End If
        ' Steps run in a fixed order: balance update, then statement line, then this Adjustments
        ' row. They share one open connection and one transaction, so a failed step undoes the
        ' earlier ones.
        sql = " Insert Into Adjustments ( Warehouse, A_ID, Entry_Date, Adjustment_Type, Debit, Credit, Reason, Ref, Ref_Id,Last_Modified,Employee) values (@Warehouse,@A_ID,@Entry_Date,@Adjustment_Type,@Debit,@Credit,@Reason,@Ref,@Ref_Id,'" & Now & "',@Employee)"
        ' The A_ID written here is the one read under lock above, so it matches the R_ID of the
        ' statement line written in this transaction.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        cmd.Parameters.AddWithValue("@A_ID", A_ID)
        cmd.Parameters.AddWithValue("@Entry_Date", DTP_Entry_Date.Text)
        cmd.Parameters.AddWithValue("@Adjustment_Type", CB_Type.Text)
        cmd.Parameters.AddWithValue("@Debit", DR)
        cmd.Parameters.AddWithValue("@Credit", CR)
        cmd.Parameters.AddWithValue("@Reason", T_Reason.Text)
        cmd.Parameters.AddWithValue("@Ref", Ref)
        cmd.Parameters.AddWithValue("@Ref_Id", Ref_ID)
        ' The employee is stored as the upper-cased login name, the same form used for Modified_By
        ' in Bank_History.
        cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text.ToUpper)
        cmd.Transaction = tr
        cmd.ExecuteNonQuery()
        ' Nothing is visible to other connections until this commit, so a failure in any earlier
        ' step leaves all three tables unchanged.
        tr.Commit()
        Catch
            ' Rollback runs only when a transaction was started and is still attached to a
            ' connection. If BeginTransaction failed, tr is still Nothing and nothing is rolled
            ' back.
            If tr IsNot Nothing AndAlso tr.Connection IsNot Nothing Then tr.Rollback()
            ' Rethrowing skips the success message and the close, so the form stays open with the
            ' user's entries.
            Throw
        Finally
            ' The connection is closed on both the success path and the failure path.
            con.Close()
        End Try
        ' Reached only after a commit. The flag is set before Close, so FormClosing lets the form
        ' close without asking.
        Call Cls_Other_Functions.LocalizedMsgBox("Adjustment Saved Successfully")
        Skip_Close_Confirmation = 1
        Me.Close()


    End Sub


    ''' <summary>
    ''' This goes through FormClosing, so the confirmation prompt appears unless a save has just
    ''' finished.
    ''' </summary>
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub
End Class
