' Records a supplier expense. On load the form reserves the next E_ID in Expenses with a
' placeholder row. SAVE_PMT later fills that row, raises the supplier's Account_Balance, and
' writes or adjusts a Supplier_Statement credit, all inside one SQL transaction. Button2 and
' Button3 validate input and call SAVE_PMT; Button2 then reloads the form for another entry, while
' Button3 closes it and can open the supplier payment form. While the save flag stays 0, closing
' the form deletes the reserved rows for the current E_ID. Receiver, LBP_RATE and
' Old_Expense_Amount are set from outside and read by SAVE_PMT.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Globalization

Public Class Frm_Operations_Expenses_New

    ''' <summary>
    ''' Every method here shares these: each query reassigns sql, cmd and adp on the single
    ''' connection con, which only Load creates, so database work in any other method needs Load to
    ''' have run first.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Type As String
    ''' <summary>
    ''' Read by SAVE_PMT. "NEW" takes the current buy rate and inserts a statement line. "UPDATE"
    ''' moves the balance and the existing statement line by the difference from Old_Expense_Amount.
    ''' Any other value updates the expense and adds the full amount to the balance, but writes no
    ''' statement line.
    ''' </summary>
    Public Receiver As String
    Public Balance_After_Gold As String
    ''' <summary>
    ''' Set to 1 only when Expenses has no rows, so that default id 1 is kept rather than advanced
    ''' to 2.
    ''' </summary>
    Dim Prim_Inv As Integer
    ''' <summary>
    ''' Stays 0 until a commit succeeds or the payment form is opened; FormClosing deletes the
    ''' reserved row while it is still 0.
    ''' </summary>
    Dim save As Integer
    Dim Save_Transaction As Integer
    ''' <summary>
    ''' Expense_Amount is the combined total in the main currency computed by SAVE_PMT;
    ''' Old_Expense_Amount is only read on the UPDATE path to compute the difference.
    ''' </summary>
    Public Expense_Amount, LBP_RATE, Old_Expense_Amount As Double
    Dim Safe_Cheques_Before, Cashier_Cheques_Before, Safe_Usd_Before As String
    Dim Safe_Gold_Balance_18K, Safe_Gold_Balance_21K, Safe_Gold_Balance_24K, Safe_Gold_Balance_14K, Cashier_Usd_Before As String

    Dim transaction As SqlTransaction = Nothing
    ''' <summary>
    ''' String flag, "0" or "1", left by SAVE_PMT so that Button2 and Button3 know whether to
    ''' reload, close or stay.
    ''' </summary>
    Dim Transaction_Failed As String = "0"

    ''' <summary>
    ''' Accepts digits, backspace (8), and a minus (45) only while the box is still empty, so it can
    ''' only come first; there is no decimal point here, unlike the USD box.
    ''' </summary>
    Private Sub T_CP_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_AMOUNT_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_AMOUNT_LBP.Text = "" Then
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

    Private Sub TB_Remarks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Remarks.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Accepts digits, backspace, at most one '.', and a minus only while the box is empty. For
    ''' example, after "12.5" a further '.' is refused.
    ''' </summary>
    Private Sub T_Amount_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_AMOUNT_USD.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 45 Then
            If (Asc(e.KeyChar) = 45) Then
                If T_AMOUNT_USD.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If
            If e.KeyChar = "." Then
                If T_AMOUNT_USD.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_Remarks_TextChanged(sender As Object, e As EventArgs) Handles T_Remarks.TextChanged

    End Sub

    Private Sub CB_Expense_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Expense_Type.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' While save is 0, cancelling removes the placeholder reserved by Load, along with any detail
    ''' rows for that E_ID. The two deletes sit in separate Try blocks, so an error on the first
    ''' does not stop the second, and neither error reaches the user.
    ''' </summary>
    Private Sub Frm_Operations_Expenses_New_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If save = 0 Then
            Try
                sql = "delete expenses where E_ID=@E_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Catch
            End Try
            Try
                sql = "delete expense_details where E_ID=@E_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            Catch
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Button2 also calls this directly after a successful save, so it must work as a full reset:
    ''' save returns to 0, both lists are refilled, and a fresh E_ID is reserved.
    ''' </summary>
    Private Sub Frm_Expenses_Other_Entry_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        '------------CustomizeForm-------------
        Call ControlCustomizer.LayoutConfigFromMain(Me)
        '--------------------------------------
        con = New SqlConnection
        ' The connection string is the first appSettings entry by position, so reordering the
        ' config file changes which database is used.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Prim_Inv = 0
        save = 0
        L_Main.Text = Frm_Main.Main_Currency_Label
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Secondary.Visible = False
            T_AMOUNT_LBP.Visible = False
        Else
            L_Secondary.Text = Frm_Main.Secondary_Currency_Label
        End If
        ' Copies whatever the account box holds at load time; after Button2 that is the balance
        ' the previous save left.
        T_Balance_Before.Text = T_Account.Text
        CB_Expense_Type.Items.Clear()
        sql = " select expense FROM Setup_expense order by expense asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)

        Dim dt As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_DROP.DataSource = dt

        Try
            Dim i As Int16 = 0
            ' Copies column 0 of the grid rows, stopping when i reaches Rows.Count - 1; with 4
            ' grid rows, rows 0 to 2 are added. Any exception, such as reading past the data,
            ' quietly ends the fill.
            Do
                CB_Expense_Type.Items.Add(DG_DROP.Item(0, i).Value.ToString)
                i = i + 1
            Loop Until i = DG_DROP.Rows.Count - 1
        Catch

        End Try

        ' The entry timestamp is taken when the form loads, not when the expense is saved.
        T_Entry_Date_Time.Text = Now()

        sql = " select max(E_ID) FROM Expenses "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)


        Dim dt1 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_DROP.DataSource = dt1
        ' On an empty table max returns NULL, which reads back here as an empty string and
        ' triggers the default of 1 below.
        T_E_ID.Text = DG_DROP.Item(0, 0).Value.ToString

        If T_E_ID.Text = "" Then
            T_E_ID.Text = "1"
            Prim_Inv = 1
        End If

        ' When the highest id is not 1, its row is checked. An empty Total there is taken as an
        ' unsaved placeholder. One this user left is deleted so its id is reused; another user's
        ' may still be open on another counter, so the id moves past it. Otherwise the next id is
        ' max + 1. When the highest id is 1, the id simply moves to 2.
        If T_E_ID.Text <> "1" Then
            sql = " select Total FROM Expenses  where E_ID=@E_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
            adp = New SqlDataAdapter(cmd)

            Dim dt2 As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_DROP.DataSource = dt2

            If DG_DROP.Item(0, 0).Value.ToString = "" Then
                sql = " delete Expenses where E_id=@E_ID and modified_by=@Modified_By"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                con.Open()
                If cmd.ExecuteNonQuery() = 0 Then T_E_ID.Text = CInt(T_E_ID.Text) + 1
                con.Close()
            Else
                T_E_ID.Text = CInt(T_E_ID.Text) + 1
            End If
        Else
            ' With max equal to 1, Prim_Inv separates a real existing id 1, which moves to 2, from
            ' the default 1 set on an empty table, which is kept.
            If Prim_Inv = 0 Then
                T_E_ID.Text = CInt(T_E_ID.Text) + 1
            End If
        End If

        ' This reserves the new id with a near-empty row, marked with the user, at once. SAVE_PMT
        ' later only updates it by E_ID.
        sql = " Insert into Expenses (H_ID,Tenant,operation_day,operation_day_order_id,Shift_Id,E_ID,Entry_Date, Value_Date,Delete_Flag,modified_by) values ('0',@Tenant,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@E_ID,@Entry_Date,@Value_Date,'0',@Modified_By)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@Tenant", Frm_Main.Tenant & "")
        cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
        cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date_Time.Text)
        ' This Value_Date is the picker's value at load; SAVE_PMT overwrites it with the picker's
        ' value at save time.
        cmd.Parameters.AddWithValue("@Value_Date", DTP_Expense_Date.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        '-------------------------- default warehouse
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString()
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights 1, 2 or 4 may change the warehouse; everyone else keeps the
        ' configured default.
        If Not (Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Or Frm_Login.T_Access_Right.Text = "4") Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim datatb As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(datatb)
        con.Close()
        Try
            Dim i As Int16 = 0
            ' This loop reads the DataTable directly and stops at Rows.Count, so every warehouse
            ' is added. On an empty table Rows(0) throws, and the Catch leaves the list empty.
            Do
                CB_Warehouse.Items.Add(datatb.Rows(i).ItemArray(0).ToString)
                i = i + 1
            Loop Until i = datatb.Rows.Count
        Catch

        End Try
    End Sub

    Private Sub CB_Expense_Type_KeyPress(sender As Object, e As KeyPressEventArgs) Handles CB_Expense_Type.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub B_Close_Click(sender As Object, e As EventArgs)
        Me.Close()
    End Sub

    Private Sub B_Save_Click(sender As Object, e As EventArgs)

    End Sub

    ''' <summary>
    ''' Writes the expense and its supplier effects in one transaction on con. On any exception all
    ''' of it is rolled back, Transaction_Failed becomes "1", and the inputs are kept so the user
    ''' can retry.
    ''' </summary>
    Public Sub SAVE_PMT()
        ' Blank boxes become "0" so that CDbl below succeeds and the stored amounts are numeric.
        If T_AMOUNT_LBP.Text = "" Then
            T_AMOUNT_LBP.Text = "0"
        End If
        If T_AMOUNT_USD.Text = "" Then
            T_AMOUNT_USD.Text = "0"
        End If
        ' Multiply gives LBP times rate plus USD; Divide gives LBP divided by rate plus USD. For
        ' example, 150000 LBP at 15000 plus 20 USD gives 30. With any other setting,
        ' Expense_Amount keeps its previous value.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Expense_Amount = CStr(CDbl(T_AMOUNT_LBP.Text) * Frm_Main.LBP_RATE_Buy + CDbl(T_AMOUNT_USD.Text))
            Expense_Amount = CStr(Math.Round(Expense_Amount, 3))
        ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            Expense_Amount = CStr(CDbl(T_AMOUNT_LBP.Text) / Frm_Main.LBP_RATE_Buy + CDbl(T_AMOUNT_USD.Text))
            Expense_Amount = CStr(Math.Round(Expense_Amount, 3))
        End If

        ' LBP_RATE is only refreshed for new entries; on UPDATE it keeps whatever value the caller
        ' gave it.
        If Receiver = "NEW" Then
            LBP_RATE = Frm_Main.LBP_RATE_Buy
        End If

        Try

            ' A connection left open elsewhere would make Open throw, so it is closed first.
            If (con.State = ConnectionState.Open) Then
                con.Close()
            End If
            transaction = Nothing
            con.Open()

            transaction = con.BeginTransaction
            Transaction_Failed = "0"
            ' Expense types can be typed freely into the combo box. An unknown one is added to
            ' Setup_Expense with an empty Category, inside the same transaction, so a rollback
            ' removes it again.
            sql = " select count(id) FROM Setup_expense where expense =@Expense"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Expense", CB_Expense_Type.Text)
            adp = New SqlDataAdapter(cmd)

            Dim dt As DataTable = New DataTable()
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            DG_DROP.DataSource = dt
            If DG_DROP.Item(0, 0).Value = 0 Then
                sql = "insert into Setup_Expense (Expense,Category) values (@Expense,'')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Expense", CB_Expense_Type.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If

            ' Rate and Total are formatted with the invariant culture and placed into the SQL
            ' text, so they always use '.' as the decimal separator whatever the machine's locale.
            sql = "update expenses set Warehouse=@Warehouse,modified_by=@Modified_By, Amount_USD=@Amount_USD, Amount_LBP=@Amount_LBP,Rate='" & LBP_RATE.ToString(CultureInfo.InvariantCulture) & "', Total='" & Expense_Amount.ToString(CultureInfo.InvariantCulture) & "',Expense_Type=@Expense_Type,Remarks=@Remarks,S_ID=@S_ID, Value_Date =@Value_Date where E_id=@E_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Amount_USD", T_AMOUNT_USD.Text)
            cmd.Parameters.AddWithValue("@Amount_LBP", T_AMOUNT_LBP.Text)
            cmd.Parameters.AddWithValue("@Expense_Type", CB_Expense_Type.Text)
            cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
            cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
            cmd.Parameters.AddWithValue("@Value_Date", DTP_Expense_Date.Text)
            cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' On UPDATE only the difference is added: an old amount of 100 changed to 130 adds 30.
            ' On NEW, or any other Receiver value, the full 130 is added.
            sql = " Update Suppliers set Account_Balance = Account_Balance + @Amount where ID=@S_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Amount", If(Receiver = "UPDATE", Expense_Amount - Old_Expense_Amount, Expense_Amount))
            cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            If Receiver = "UPDATE" Then
                ' On UPDATE, the statement line for this expense gets the new Credit, and its
                ' balance_after is shifted by new minus old; with 100 changed to 130,
                ' balance_after rises by 30.
                sql = " Update Supplier_Statement set Warehouse=@Warehouse, Credit='" & Expense_Amount.ToString(CultureInfo.InvariantCulture) & "' , balance_after= balance_after - @Old_Amount + @New_Amount where S_ID=@S_ID and Reference='EXPENSE' and R_ID =@E_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Old_Amount", Old_Expense_Amount)
                cmd.Parameters.AddWithValue("@New_Amount", Expense_Amount)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            ElseIf Receiver = "NEW" Then

                ' The new balance is the account balance shown plus the expense: 500 plus 130
                ' gives 630. Button2 later carries this value forward to the next entry.
                T_Balance_After.Text = (CDbl(T_Account.Text) + (Expense_Amount))

                sql = " Insert Into Supplier_Statement ( warehouse,Entry_date,Debit,Credit,balance_before,Balance_After,Reference,S_ID,R_ID,Priority) values ( @Warehouse,@Entry_Date,'0',N'" & Expense_Amount.ToString(CultureInfo.InvariantCulture) & "',@Balance_Before,@Balance_After, 'EXPENSE',@S_ID,@E_ID,'2')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", DTP_Expense_Date.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", T_Account.Text)
                cmd.Parameters.AddWithValue("@Balance_After", T_Balance_After.Text)
                cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                cmd.Parameters.AddWithValue("@E_ID", T_E_ID.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            ' save is set to 1 only after the commit, so closing the form afterwards keeps the
            ' row.
            transaction.Commit()
            save = 1
        Catch ex As Exception
            ' transaction is still Nothing if the failure came before BeginTransaction, for
            ' example when Open failed, and then there is nothing to roll back.
            If Not transaction Is Nothing Then
                transaction.Rollback()
            End If

            If (con.State = ConnectionState.Open) Then
                con.Close()
            End If

            Transaction_Failed = "1"

            LocalizedMsgBox("Operation Failed.")
        Finally

            If (con.State = ConnectionState.Open) Then
                con.Close()
            End If

        End Try

        ' Only the input boxes are cleared; T_E_ID keeps the saved id, so the callers must either
        ' reload the form or close it.
        If Transaction_Failed = "0" Then


            LocalizedMsgBox("Expense Item Successfully Saved")
            CB_Expense_Type.Text = ""
            T_AMOUNT_LBP.Clear()
            T_AMOUNT_USD.Clear()
            T_Account_Gold.Clear()
            T_Remarks.Clear()
        End If

    End Sub

    Private Sub T_E_ID_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_E_ID.KeyPress
        e.Handled = True
    End Sub

    Private Sub T_Total_Price_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' These are the same checks as Button3. This path saves without opening the payment screen
        ' and keeps the form open for the next expense, which gets its own E_ID and starts from the
        ' supplier balance this one left.
        If T_AMOUNT_LBP.Text = "" And T_AMOUNT_USD.Text = "" Then
            LocalizedMsgBox("Amount Is Mandatory")
            Exit Sub
        End If

        If T_S_ID.Text = "" Then
            LocalizedMsgBox("Supplier is Mandatory")
            Exit Sub
        End If

        If CB_Expense_Type.Text = "" Then
            LocalizedMsgBox("Expense Type is Mandatory")
            Exit Sub
        End If
        SAVE_PMT()
        If Transaction_Failed = "0" Then
            ' On the NEW path SAVE_PMT has just set T_Balance_After. It is copied into T_Account
            ' before the reload so that Load carries it into T_Balance_Before.
            T_Account.Text = T_Balance_After.Text
            Frm_Expenses_Other_Entry_Load(Me, EventArgs.Empty)
        End If
    End Sub


    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If T_AMOUNT_LBP.Text = "" And T_AMOUNT_USD.Text = "" Then
            LocalizedMsgBox("Amount Is Mandatory")
            Exit Sub
        End If
        If T_S_ID.Text = "" Then
            LocalizedMsgBox("Supplier is Mandatory")
            Exit Sub
        End If
        If CB_Expense_Type.Text = "" Then
            LocalizedMsgBox("Expense Type is Mandatory")
            Exit Sub
        End If

        ' These are captured before SAVE_PMT because a successful save clears both boxes.
        Dim Expense_Type As String = CB_Expense_Type.Text
        Dim Amount_Main As String = T_AMOUNT_USD.Text
        SAVE_PMT()
        If Transaction_Failed = "0" Then


            ' Reads the supplier's current balance, column 2, which already includes this expense.
            ' It is handed to the payment form as both the current and the before balance, with
            ' the USD amount as the main amount and cash preselected.
            If CB_Settle_Payment.Checked = True Then
                sql = " select id ,Name,account_balance,MOF,Phone,mobile,email,address,Active_Date from Suppliers where ID=@S_ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                adp = New SqlDataAdapter(cmd)

                Dim dt As DataTable = New DataTable()
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt

                Frm_Accounts_Supplier_Payment.RECEIVER = "NEW"

                Frm_Accounts_Supplier_Payment.E_ID = T_E_ID.Text
                Frm_Accounts_Supplier_Payment.Expense = Expense_Type
                Frm_Accounts_Supplier_Payment.T_S_ID.Text = T_S_ID.Text
                Frm_Accounts_Supplier_Payment.T_NAME.Text = T_Name.Text
                Frm_Accounts_Supplier_Payment.T_Account.Text = DG_Temp.Item(2, 0).Value.ToString
                Frm_Accounts_Supplier_Payment.T_Account_Before.Text = DG_Temp.Item(2, 0).Value.ToString
                Frm_Accounts_Supplier_Payment.T_AMOUNT_Main.Text = Amount_Main
                Frm_Accounts_Supplier_Payment.RB_Cash.Checked = True
                Frm_Accounts_Supplier_Payment.Show()
                save = 1

                'show settle form
            End If
            ' Both branches close the form after a successful save; save is already 1 from the
            ' commit, so FormClosing keeps the row.
            Me.Close()
        End If
    End Sub


    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This form never assigns T_S_ID or T_Name itself, yet both save buttons require them; they
    ''' must be filled from outside before saving.
    ''' </summary>
    Private Sub B_Load_Client_Click(sender As Object, e As EventArgs) Handles BP_Load_Client.Click
        Frm_LookUp.T_Receiver.Text = "Account Expense New"
        Frm_LookUp.Show()
    End Sub

End Class
