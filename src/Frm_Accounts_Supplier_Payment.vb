' Records a supplier payment voucher as a list of cash and cheque entries and posts its effects to
' the supplier, bank account, fund and warehouse balances. Load picks a mode from RECEIVER: NEW
' numbers a fresh receipt, while PRINT and DELETE reload an existing one and set save to 1. Each
' B_Add click inserts a Supplier_Payment_Details row at once and lowers a bank account balance
' when the cheque is drawn on one. It then calls load_grid, which rebuilds the grid and the cash,
' cheque and combined totals that later steps read. Saving in NEW mode runs Save_Payment, which
' debits the supplier and prints, then Generate_Funds and Save_Warehouse_Funds when the Funds
' setting is True. Closing without a save reverses the bank postings and deletes the inserted
' rows, so the field save decides whether added entries outlive the form.
Imports System.Data.SqlClient
Imports System.Configuration
Imports System.Math
Public Class Frm_Accounts_Supplier_Payment
    ''' <summary>
    ''' sql, con, cmd and adp are shared by every method, and each query overwrites them, so no
    ''' method can rely on their contents after calling another.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Created in Load from the first appSettings entry; every statement opens and closes it around
    ''' a single call.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim temp As Double
    ''' <summary>
    ''' Load starts it at 0; Save_Payment and the PRINT and DELETE branches of Load set it to 1.
    ''' </summary>
    Dim save As Integer
    ''' <summary>
    ''' Load sets it to 0; B_Save_Close_Click sets it to 1 right before the form closes itself.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    ''' <summary>
    ''' Payment method, CASH or CHEQUE, set by RB_LOAD and stored as Payment_Type; load_grid splits
    ''' the totals on these exact strings.
    ''' </summary>
    Dim Type As String
    ''' <summary>
    ''' Payment source set by RB_Load_Source: Safe, Cashier or Bank Account. Generate_Funds compares
    ''' against these exact strings, and the field stays Nothing until a source button changes.
    ''' </summary>
    Dim Source As String
    ''' <summary>
    ''' ID of the chosen bank account as text. CB_Account_SelectedIndexChanged sets it, and
    ''' RB_Load_Source and load_drop_down_lists clear it; empty means no account.
    ''' </summary>
    Dim A_ID As String
    ''' <summary>
    ''' Bank account balance read just before a posting, paired with the balance computed just after
    ''' it; both go into Bank_History together.
    ''' </summary>
    Dim A_Balance_Before As String
    Dim A_Balance_After As String
    ''' <summary>
    ''' Supplier balance captured from T_Account in Load; Save_Payment and load_grid subtract the
    ''' grid total from this value, not from the current T_Account.
    ''' </summary>
    Public Balance_Before As String
    Public Balance_After As String
    ''' <summary>
    ''' Read in Load and Print_Receipt. An empty value is turned into "0", and a nonzero value
    ''' selects the expense-style print forms and becomes the printed Invoice_Id.
    ''' </summary>
    Public E_ID As String
    ''' <summary>
    ''' Expense_Type looked up in PRINT mode and printed through the Address column of Z_Receipt.
    ''' </summary>
    Public Expense As String
    ''' <summary>
    ''' Mode read in Load and B_Save_Close_Click: NEW, PRINT or DELETE. Any other value loads no
    ''' grid and gives the save button no action.
    ''' </summary>
    Public RECEIVER As String
    ''' <summary>
    ''' Load fills it with one entry when the Currency setting is USD or LBP; Print_Receipt uses the
    ''' first entry for the amount in words.
    ''' </summary>
    Dim currencies As New List(Of CurrencyInfo)
    ''' <summary>
    ''' Latest fund figures read by Generate_Funds, paired with the values after this voucher's
    ''' totals are taken off.
    ''' </summary>
    Dim Safe_Cash_Before As String
    Dim Cashier_Cash_Before As String
    Dim Safe_Cheques_Before As String
    Dim Cashier_Cheques_Before As String
    Dim Safe_Cash_After As String
    Dim Cashier_Cash_After As String
    Dim Safe_Cheques_After As String
    Dim Cashier_Cheques_After As String
    ''' <summary>
    ''' Text for L_Balance, set in Load and replaced on every load_grid call.
    ''' </summary>
    Dim Account_Balance As String

    ''' <summary>
    ''' Closing asks for confirmation unless Skip_Close_Confirmation is 1. When save is not 1, the
    ''' rows B_Add already inserted for this receipt number are deleted. The supplier balance is
    ''' left alone, because only Save_Payment changes it.
    ''' </summary>
    Private Sub Frm_Accounts_Supplier_Payment_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyClass.FormClosing
        If Skip_Close_Confirmation <> 1 Then
            If MessageBox.Show("Are you Sure you want to Close?", "Close Confirmaiton", MessageBoxButtons.YesNo) <> Windows.Forms.DialogResult.Yes Then
                e.Cancel = True
            Else
                If save <> 1 Then
                    ' Rows paid from a bank account lowered that account when added, so the bank
                    ' balance is restored and a history row is written before the rows go.
                    Dim r As Integer
                    ' Rows.Count - 2 stops before the grid's last row, which the code treats
                    ' everywhere as the empty new-entry row.
                    For r = 0 To DG_PMT.Rows.Count - 2
                        ' Only rows carrying an account ID were posted to a bank account by
                        ' B_Add_Click; cash entries and safe or cashier cheques are skipped.
                        If DG_PMT.Item("A_ID", r).Value.ToString <> "" Then
                            A_ID = DG_PMT.Item("A_ID", r).Value.ToString
                            ' Column 4 holds the combined amount from load_grid's query, computed
                            ' with the same rate and rounding B_Add_Click used when it took the
                            ' amount off the account.
                            Dim amount_to_be_reversed As Double = DG_PMT.Item(4, r).Value.ToString

                            sql = " Select Balance from Setup_accounts where ID =@ID"
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@ID", A_ID)
                            adp = New SqlDataAdapter(cmd)
                            Dim dtb As New DataTable
                            con.Open()
                            adp.SelectCommand.ExecuteNonQuery()
                            adp.Fill(dtb)
                            con.Close()
                            A_Balance_Before = dtb.Rows(0).ItemArray(0).ToString

                            ' Adding the amount back undoes the debit; for example, a balance of
                            ' 800 with a 200 entry returns to 1000.
                            A_Balance_After = CDbl(A_Balance_Before) + amount_to_be_reversed
                            sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Delete Supplier PV',@S_ID,@R_ID,@A_ID)"
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                            cmd.Parameters.AddWithValue("@Credit", CStr(amount_to_be_reversed))
                            cmd.Parameters.AddWithValue("@Balance_Before", A_Balance_Before)
                            cmd.Parameters.AddWithValue("@Balance_After", A_Balance_After)
                            cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                            cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
                            cmd.Parameters.AddWithValue("@A_ID", A_ID)
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()

                            sql = " Update Setup_accounts set Balance = @Balance where ID =@ID"
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Balance", A_Balance_After)
                            cmd.Parameters.AddWithValue("@ID", A_ID)
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()
                        End If
                    Next

                    ' One statement removes every detail row with this receipt number, and it runs
                    ' only after the loop has finished reading the grid.
                    sql = "Delete Supplier_payment_Details where Receipt_Number = @Receipt_Number "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
            End If
        End If
    End Sub

    Private Sub Frm_Accounts_Supplier_Payment_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        save = 0
        ' A fresh connection for this form instance; the first appSettings entry must hold the
        ' connection string.
        con = New SqlConnection
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        L_Main_Currency.Text = Frm_Main.Main_Currency_Label
        ' A secondary label of "-" means only one currency is in use, so its label and amount box
        ' are hidden.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Secondary_Currency.Visible = False
            T_Amount_Secondary.Visible = False
        Else
            L_Secondary_Currency.Text = Frm_Main.Secondary_Currency_Label
        End If
        Skip_Close_Confirmation = 0

        ' L_Balance starts from whatever T_Account holds when the form loads; load_grid later
        ' replaces it.
        Account_Balance = T_Account.Text
        L_Balance.Text = "Balance: ".ToUpper() + Account_Balance

        ' Any value other than the exact text False leaves voucher printing on by default.
        If ConfigurationManager.AppSettings.Get("Print Voucher Default") = "False" Then
            CB_Print_Voucher.Checked = False
        Else
            CB_Print_Voucher.Checked = True
        End If


        'Currency Control '
        If ConfigurationManager.AppSettings("Currency") = "USD" Then
            currencies.Add((New CurrencyInfo(CurrencyInfo.Currencies.USD)))
        ElseIf ConfigurationManager.AppSettings("Currency") = "LBP" Then
            currencies.Add((New CurrencyInfo(CurrencyInfo.Currencies.LBP)))
        End If

        ' Captured once here; B_Add_Click later lowers T_Account, but that does not move this
        ' starting balance.
        Balance_Before = T_Account.Text
        load_drop_down_lists()

        ' NEW numbers the receipt one past the highest existing receipt number; for example, a
        ' maximum of 41 gives 42.
        If RECEIVER = "NEW" Then
            'Payement #'
            sql = " select max(receipt_number) FROM Supplier_Payment_Details  "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Drop.DataSource = dt
            T_Receipt_Number.Text = DG_Drop.Item(0, 0).Value.ToString
            ' MAX over an empty table returns NULL, which reads as an empty string here, so
            ' numbering starts at 1.
            If T_Receipt_Number.Text = "" Then
                T_Receipt_Number.Text = "1"
            Else
                T_Receipt_Number.Text = CInt(DG_Drop.Item(0, 0).Value.ToString) + 1
            End If
            'Payement #'
            T_Entry_Date.Text = Now
        ElseIf RECEIVER = "PRINT" Then

            ' PRINT shows a stored voucher read-only: save is 1 so closing deletes nothing, adding
            ' is off, and the save button becomes a print button.
            save = 1
            B_Add.Enabled = False
            DG_PMT.Enabled = False

            B_Save_Close.Text = "Print Payment Voucher"
            Load_grid()
            ' A nonzero E_ID links the voucher to an expense; its Expense_Type is kept in Expense
            ' for the printed voucher.
            If E_ID <> "0" And E_ID <> "" Then
                sql = "Select Expense_Type From expenses where E_ID=@E_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@E_ID", E_ID)
                adp = New SqlDataAdapter(cmd)
                Dim dt3 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt3)
                con.Close()
                DG_Drop.DataSource = dt3
                Expense = DG_Drop.Item(0, 0).Value.ToString
            End If
        ElseIf RECEIVER = "DELETE" Then

            ' DELETE reloads the voucher with adding still on. Single entries can be removed
            ' through the grid, while B_Save_Close_Click has no branch for this mode.
            save = 1
            B_Save_Close.Text = "Update Payment Voucher"
            Load_grid()

        End If

        ' Normalizes an empty E_ID so the later comparisons with "0" treat it as no expense.
        If E_ID = "" Then E_ID = "0"

        ' The payment source group appears only when the Funds setting is True, the same setting
        ' that makes saving post fund movements.
        If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
            GB_Payment_Source.Visible = True
        Else
            GB_Payment_Source.Visible = False
        End If

        '=======================

        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access rights 1, 2 and 4 may pick a warehouse other than the default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        ' This loop reads the DataTable directly and so runs up to Rows.Count. With no warehouses,
        ' the first read fails and the Catch leaves the list empty.
        Try
            Dim i01 As Int16
            i01 = 0
            Do
                CB_Warehouse.Items.Add(dt2.Rows(i01).ItemArray(0).ToString())
                i01 = i01 + 1
            Loop Until i01 = dt2.Rows.Count
        Catch ex As Exception

        End Try
        '=======================

    End Sub

    Public Sub B_Save_Close_Click(sender As Object, e As EventArgs) Handles B_Save_Close.Click
        ' A row count of 1 means the grid holds only the empty new-entry row, so no payment has
        ' been added.
        If DG_PMT.RowCount = 1 Then
            Cls_Other_Functions.LocalizedMsgBox("You need to add a payment before you save")
        Else
            If RECEIVER = "NEW" Then
                ' Save_Payment sets save to 1 first, which stops FormClosing from deleting this
                ' receipt's rows.
                Save_Payment()

                ' The fund postings read T_Total_Cash, T_Total_Cheques and the cash sums that
                ' load_grid last computed.
                If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
                    Generate_Funds()
                    Save_Warehouse_Funds()
                End If

                Skip_Close_Confirmation = 1
                Me.Close()

            ElseIf RECEIVER = "PRINT" Then
                ' In PRINT mode nothing is posted; Print_Receipt only refills the print tables and
                ' opens a print form when CB_Print_Voucher is checked.
                Print_Receipt()
                Skip_Close_Confirmation = 1
                Me.Close()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Appends a new Funds row that copies the latest one, with this voucher's cash and cheque
    ''' totals taken off either the safe or the cashier columns, and logs each nonzero total in
    ''' Fund_Statement.
    ''' </summary>
    Public Sub Generate_Funds()

        Dim time As String = Now
        ' Rows come newest first, and only the first row is read.
        sql = "Select TOP (5) Safe_Cash,  Cashier_Cash,Safe_Cheques,Cashier_Cheques  from Funds order by ID desc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt4 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt4)
        con.Close()
        DG_TEMP.DataSource = dt4
        ' DG_TEMP is bound to the result so cells can be read by index 0 to 3, in SELECT order.
        Safe_Cash_Before = DG_TEMP.Item(0, 0).Value.ToString
        Cashier_Cash_Before = DG_TEMP.Item(1, 0).Value.ToString
        Safe_Cheques_Before = DG_TEMP.Item(2, 0).Value.ToString
        Cashier_Cheques_Before = DG_TEMP.Item(3, 0).Value.ToString


        ' Both the safe and the cashier figures are computed, but each branch writes only one
        ' pair. The text values are converted to numbers for the subtraction; for example,
        ' Safe_Cash 1000 with a cash total of 200 gives 800.
        Safe_Cash_After = Safe_Cash_Before - T_Total_Cash.Text
        Cashier_Cash_After = Cashier_Cash_Before - T_Total_Cash.Text
        Safe_Cheques_After = Safe_Cheques_Before - T_Total_Cheques.Text
        Cashier_Cheques_After = Cashier_Cheques_Before - T_Total_Cheques.Text

        ' Only the Safe and Cashier sources write funds here; a "Bank Account" source writes none.
        If Source = "Safe" Then

            ' The new row carries the reduced safe columns and the unchanged cashier columns of
            ' the latest row.
            sql = "Insert into funds(Warehouse,Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Safe_Cash", Safe_Cash_After)
            cmd.Parameters.AddWithValue("@Cashier_Cash", Cashier_Cash_Before)
            cmd.Parameters.AddWithValue("@Safe_Cheques", Safe_Cheques_After)
            cmd.Parameters.AddWithValue("@Cashier_Cheques", Cashier_Cheques_Before)
            cmd.Parameters.AddWithValue("@Last_Modified", time)
            cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' T_Total_Cash stays the text "0" when load_grid found no cash rows, so no statement
            ' line is written for cash.
            If T_Total_Cash.Text <> "0" Then
                sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Safe','Supplier Payment',N'CASH',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Credit", T_Total_Cash.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cash_Before)
                cmd.Parameters.AddWithValue("@Balance_After", Safe_Cash_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            If T_Total_Cheques.Text <> "0" Then
                sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Safe','Supplier Payment',N'CHEQUES',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Credit", T_Total_Cheques.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cheques_Before)
                cmd.Parameters.AddWithValue("@Balance_After", Safe_Cheques_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If


        ElseIf Source = "Cashier" Then
            ' Mirror of the safe branch: the cashier columns are reduced and the safe columns are
            ' copied unchanged.
            sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Safe_Cash", Safe_Cash_Before)
            cmd.Parameters.AddWithValue("@Cashier_Cash", Cashier_Cash_After)
            cmd.Parameters.AddWithValue("@Safe_Cheques", Safe_Cheques_Before)
            cmd.Parameters.AddWithValue("@Cashier_Cheques", Cashier_Cheques_After)
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            If T_Total_Cash.Text <> "0" Then
                sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Supplier Payment',N'CASH',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Credit", T_Total_Cash.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cash_Before)
                cmd.Parameters.AddWithValue("@Balance_After", Cashier_Cash_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            If T_Total_Cheques.Text <> "0" Then
                sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Supplier Payment',N'CHEQUES',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Credit", T_Total_Cheques.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cheques_Before)
                cmd.Parameters.AddWithValue("@Balance_After", Cashier_Cheques_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

        End If

    End Sub
    ''' <summary>
    ''' Posts the voucher to the supplier, then prints it.
    ''' </summary>
    Public Sub Save_Payment()
        save = 1
        ' A supplier ID of "0" skips every supplier posting, but the voucher is still printed.
        If T_S_ID.Text <> "0" Then
            ' Example: a loaded balance of 500 and a total of 150 store 350 on the supplier and on
            ' the statement line.
            Balance_After = Balance_Before - T_Total.Text
            'Update Suppliers '
            sql = "Update Suppliers set Account_Balance=@Balance where ID=@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Balance", Balance_After)
            cmd.Parameters.AddWithValue("@ID", T_S_ID.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()


            ' The statement line records the voucher total as a debit, uses DTP_Entry_Date as its
            ' entry date and carries Priority 3.
            sql = " Insert Into Supplier_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Payment Voucher',@S_ID,@R_ID,'3')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", DTP_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Debit", T_Total.Text)
            cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
            cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
            cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
            cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' T_Account now shows the new balance, which Print_Receipt sends as Total_LBP.
            T_Account.Text = Balance_After
        End If

        Print_Receipt()
    End Sub

    Public Sub Print_Receipt()

        'CHECK IF VOUCHER NEED TO BE PRINTED
        If CB_Print_Voucher.Checked = True Then

            Dim Receipt_Number As String
            'invoice to english transformation
            Try
                ' currencies(0) fails when Load added no currency, and an unconvertible total
                ' fails as well; either way the Catch leaves the words empty.
                Dim tw As New ToWord(Convert.ToDecimal(T_Total.Text), currencies(0))
                T_Invoice_txt.Text = tw.ConvertToEnglish()
            Catch
                T_Invoice_txt.Text = String.Empty
            End Try


            ' Both staging tables are emptied so that they hold only this voucher's header and
            ' entries when a print form opens.
            sql = " Truncate table Z_Receipt"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            sql = " Truncate table Z_Receipt_Details"
            cmd = New SqlCommand(sql, con)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Try
                ' E_ID comes from the first grid row. That column exists only in the Divide query,
                ' so with Multiply the lookup fails and E_ID keeps its earlier value.
                E_ID = DG_PMT.Item("E_ID", 0).Value.ToString
            Catch
            End Try
            Receipt_Number = T_Receipt_Number.Text
            If E_ID = "" Then E_ID = "0"
            sql = "Insert into Z_Receipt (Entry_Date,Value_Date,Invoice_Id,Total,C_ID,Client_Name,MOF,Invoice_txt,Phone,Address,Total_LBP) values  (@Entry_Date,@Value_Date,@Invoice_Id,@Total,@C_ID,@Client_Name,@MOF,@Invoice_txt,@Phone,@Address,@Total_LBP)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Value_Date", DTP_Entry_Date.Text)
            ' An expense-linked voucher prints the expense ID as its invoice number; otherwise the
            ' receipt number is used.
            If E_ID <> "0" Then
                cmd.Parameters.AddWithValue("@Invoice_Id", E_ID)
            Else
                cmd.Parameters.AddWithValue("@Invoice_Id", T_Receipt_Number.Text)
            End If
            cmd.Parameters.AddWithValue("@Total", T_Total.Text)
            cmd.Parameters.AddWithValue("@C_ID", T_S_ID.Text)
            cmd.Parameters.AddWithValue("@Client_Name", T_NAME.Text)
            cmd.Parameters.AddWithValue("@MOF", T_MOF.Text)
            cmd.Parameters.AddWithValue("@Invoice_txt", T_Invoice_txt.Text)
            cmd.Parameters.AddWithValue("@Phone", T_Mobile.Text)
            ' Address carries the expense type and Total_LBP carries the balance shown in
            ' T_Account.
            cmd.Parameters.AddWithValue("@Address", If(Expense, ""))
            cmd.Parameters.AddWithValue("@Total_LBP", T_Account.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Copies grid columns 4 to 8 (amount, type, bank, cheque number and cash date) for
            ' each row up to Rows.Count - 1, skipping the new-entry row. With no entries, the
            ' first read fails and the Catch ends the loop.
            Try
                Dim x As Int16
                x = 0
                Do
                    sql = "insert into Z_Receipt_DETAILS (Price, Type,Bank,Cheque_Number,Cash_Date) values (@Price,@Type,@Bank,@Cheque_Number,@Cash_Date)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Price", DG_PMT.Item(4, x).Value.ToString)
                    cmd.Parameters.AddWithValue("@Type", DG_PMT.Item(5, x).Value.ToString)
                    cmd.Parameters.AddWithValue("@Bank", DG_PMT.Item(6, x).Value.ToString)
                    cmd.Parameters.AddWithValue("@Cheque_Number", DG_PMT.Item(7, x).Value.ToString)
                    cmd.Parameters.AddWithValue("@Cash_Date", DG_PMT.Item(8, x).Value.ToString)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    x = x + 1
                Loop Until x = DG_PMT.Rows.Count - 1
            Catch ex As Exception

            End Try
            ' Expense-linked vouchers use the A4 or the simple form, depending on the Print
            ' Voucher setting; all others use Frm_Print_Payment_Voucher.
            If E_ID <> "0" Then
                If ConfigurationManager.AppSettings.Get("Print Voucher") = "A4" Then
                    Frm_Print_Payment_Voucher_A4.Show()
                Else
                    Frm_Print_Payment_Simple.Show()
                End If
            Else
                Frm_Print_Payment_Voucher.Show()
            End If

        End If
    End Sub

    ''' <summary>
    ''' Fills the bank and account lists through bound grids so rows are read by cell; a failure
    ''' leaves a list partly filled and shows no message.
    ''' </summary>
    Public Sub load_drop_down_lists()
        Try

            CB_Bank.Items.Clear()
            sql = " select Bank FROM Setup_Bank "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt0 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt0)
            con.Close()
            ' Each loop stops at Rows.Count - 1 to skip the bound grid's trailing new-entry row.
            DG_Drop.DataSource = dt0
            Try
                Dim x As Int16
                x = 0
                Do
                    CB_Bank.Items.Add(DG_Drop.Item(0, x).Value.ToString)
                    x = x + 1
                Loop Until x = DG_Drop.Rows.Count - 1
            Catch

            End Try


            ' The account list is rebuilt, so any previous account selection is dropped along with
            ' its ID.
            A_ID = ""
            CB_Account.Items.Clear()
            ' Only undeleted accounts are listed, in ID order; CB_Account_SelectedIndexChanged
            ' looks up the ID by the chosen name.
            sql = " select Account FROM Setup_Accounts where delete_flag='0' order by id asc "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_TEMP.DataSource = dt2
            Try
                Dim x As Int16
                x = 0
                Do
                    CB_Account.Items.Add(DG_TEMP.Item(0, x).Value.ToString)
                    x = x + 1
                Loop Until x = DG_TEMP.Rows.Count - 1
            Catch

            End Try

        Catch
        End Try
    End Sub

    Private Sub RB_Cash_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Cash.CheckedChanged
        RB_LOAD()
    End Sub
    ''' <summary>
    ''' Maps the method buttons to Type and shows the cheque panel only for cheques; with neither
    ''' button checked, Type keeps its last value.
    ''' </summary>
    Public Sub RB_LOAD()
        If RB_Cash.Checked = True Then
            Type = "CASH"
            P_Cheque.Visible = False
        ElseIf RB_Cheque.Checked = True Then
            Type = "CHEQUE"
            P_Cheque.Visible = True
        Else
            P_Cheque.Visible = False
        End If
    End Sub

    'Add Paymants to the grid '
    Public Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        ' The source check applies only in NEW mode, so entries added in DELETE mode need no
        ' source.
        If RB_Cashier.Checked = False And RB_Safe.Checked = False And RB_Bank_Account.Checked = False And RECEIVER = "NEW" Then
            Cls_Other_Functions.LocalizedMsgBox("Payment Source is mandatory")
        ElseIf (T_AMOUNT_Main.Text = "0" Or T_AMOUNT_Main.Text = "") And (T_Amount_Secondary.Text = "0" Or T_Amount_Secondary.Text = "") Then
            Cls_Other_Functions.LocalizedMsgBox("Payment Amount is mandatory")
        ElseIf RB_Cash.Checked = False And RB_Cheque.Checked = False Then
            Cls_Other_Functions.LocalizedMsgBox("Payment Method is mandatory")
        Else

            ' Blank boxes become "0" so the inserts and the CDbl conversions below receive
            ' numbers.
            If T_AMOUNT_Main.Text = "" Then T_AMOUNT_Main.Text = "0"
            If T_Amount_Secondary.Text = "" Then T_Amount_Secondary.Text = "0"

            ' Cash entries are stored at once with the buy rate, the current time as entry date
            ' and today as value date.
            If RB_Cash.Checked = True Then
                'payment
                sql = "Insert into Supplier_Payment_Details (Warehouse,E_ID,Name,Receipt_Number,Entry_Date,Value_Date,
                    Amount_USD,Amount_LBP,
Currency_Rate,Payment_Type,S_ID,Operator,Operation_Day,operation_day_order_id,shift_id) values 
        (@Warehouse,@E_ID,@Name,@Receipt_Number,@Entry_Date,
        @Value_Date,
        @Amount_USD,@Amount_LBP,@Currency_Rate,@Payment_Type,@S_ID,@Operator,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                ' E_ID and Type pass through If(x, "") so a Nothing value is stored as an empty
                ' string.
                cmd.Parameters.AddWithValue("@E_ID", If(E_ID, ""))
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Value_Date", CStr(Today))
                cmd.Parameters.AddWithValue("@Amount_USD", T_AMOUNT_Main.Text)
                cmd.Parameters.AddWithValue("@Amount_LBP", T_Amount_Secondary.Text)
                cmd.Parameters.AddWithValue("@Currency_Rate", Frm_Main.LBP_RATE_Buy.ToString)
                cmd.Parameters.AddWithValue("@Payment_Type", If(Type, ""))
                cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                cmd.Parameters.AddWithValue("@Operator", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
                cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()


                Dim currency_rate As String = Frm_Main.LBP_RATE_Buy
                'Currency Control '
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    ' Combined amount in the main currency. In the Multiply example, 10 plus 2 at
                    ' a rate of 1.5 gives 13, the same formula the grid query uses.
                    T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + (CDbl(T_Amount_Secondary.Text) * CDbl(Frm_Main.LBP_RATE_Buy.ToString))
                    T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)
                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    ' Divide example: 10 plus 30000 at a rate of 15000 gives 12.
                    T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + (CDbl(T_Amount_Secondary.Text) / CDbl(Frm_Main.LBP_RATE_Buy.ToString))
                    T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)
                End If

                ' load_grid is the only place the totals are recomputed, so it must follow every
                ' insert.
                load_grid()
                T_Amount_Secondary.Text = ""
                T_AMOUNT_Main.Text = ""

            ElseIf RB_Cheque.Checked = True Then

                ' Safe and cashier cheques need a number and a bank; a bank-account cheque needs
                ' only an account ID from CB_Account_SelectedIndexChanged.
                If T_ChequeNum.Text = "" And RB_Bank_Account.Checked = False Then
                    Cls_Other_Functions.LocalizedMsgBox("Cheque Number is mandatory")
                ElseIf CB_Bank.Text = "" And RB_Bank_Account.Checked = False Then
                    Cls_Other_Functions.LocalizedMsgBox("Bank Selection is mandatory")
                ElseIf A_ID = "" And RB_Bank_Account.Checked = True Then
                    Cls_Other_Functions.LocalizedMsgBox("Bank Account is mandatory")
                Else
                    ' Cheque rows store LBP_RATE_SELL as Currency_Rate along with the form's entry
                    ' and value dates; the amount posted below is computed with LBP_RATE_Buy.
                    sql = "Insert into Supplier_Payment_Details (A_ID,Warehouse,Receipt_Number,Entry_Date,Value_Date,Amount_USD,Amount_LBP,
Currency_Rate,Payment_Type,S_ID,Operator,Bank,Bank_Number,Cash_Date,Operation_Day,Operation_Day_Order_ID,shift_id) values 
(@A_ID,@Warehouse,@Receipt_Number,@Entry_Date,@Value_Date,@Amount_USD,@Amount_LBP,@Currency_Rate,@Payment_Type,@S_ID,@Operator,@Bank,@Bank_Number,@Cash_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID)"
                    cmd = New SqlCommand(sql, con)
                    ' Cheques from the safe or cashier have no account; A_ID is numeric, so they store NULL.
                    cmd.Parameters.AddWithValue("@A_ID", If(A_ID = "", DBNull.Value, CObj(A_ID)))
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text.ToString)
                    cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text.ToString)
                    cmd.Parameters.AddWithValue("@Value_Date", DTP_Entry_Date.Text.ToString)
                    cmd.Parameters.AddWithValue("@Amount_USD", T_AMOUNT_Main.Text)
                    cmd.Parameters.AddWithValue("@Amount_LBP", T_Amount_Secondary.Text)
                    cmd.Parameters.AddWithValue("@Currency_Rate", Frm_Main.LBP_RATE_SELL.ToString)
                    cmd.Parameters.AddWithValue("@Payment_Type", If(Type, ""))
                    cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text.ToString)
                    cmd.Parameters.AddWithValue("@Operator", Frm_Login.T_USER.Text)
                    cmd.Parameters.AddWithValue("@Bank", CB_Bank.Text)
                    cmd.Parameters.AddWithValue("@Bank_Number", T_ChequeNum.Text)
                    cmd.Parameters.AddWithValue("@Cash_Date", DTP_Cash_Date.Text)
                    cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
                    cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
                    cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    'Currency Control '
                    If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                        T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + (CDbl(T_Amount_Secondary.Text) * CDbl(Frm_Main.LBP_RATE_Buy.ToString))
                        T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)
                    ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                        T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + (CDbl(T_Amount_Secondary.Text) / CDbl(Frm_Main.LBP_RATE_Buy.ToString))
                        T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)
                    End If

                    'Update Bank Balance'
                    If RB_Bank_Account.Checked = True Then

                        sql = " Select Balance from Setup_accounts where ID =@ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", A_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim dt As New DataTable
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dt)
                        con.Close()
                        DG_TEMP.DataSource = dt
                        ' The balance is read again here instead of reusing the value from the
                        ' selection lookup, so it includes postings made since then.
                        A_Balance_Before = DG_TEMP.Item(0, 0).Value.ToString

                        ' Example: a balance of 800 and an entry of 200 record 200 as the debit
                        ' and 600 as the new balance.
                        A_Balance_After = A_Balance_Before - T_Amount.Text
                        sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Supplier PV',@S_ID,@R_ID,@A_ID)"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                        cmd.Parameters.AddWithValue("@Debit", T_Amount.Text)
                        cmd.Parameters.AddWithValue("@Balance_Before", A_Balance_Before)
                        cmd.Parameters.AddWithValue("@Balance_After", A_Balance_After)
                        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                        cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
                        cmd.Parameters.AddWithValue("@A_ID", A_ID)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                        sql = " Update Setup_accounts set Balance = @Balance where ID =@ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Balance", A_Balance_After)
                        cmd.Parameters.AddWithValue("@ID", A_ID)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                    End If
                    ' T_Account drops by each cheque amount as the cheque is added; cash entries
                    ' leave it unchanged.
                    T_Account.Text = T_Account.Text - T_Amount.Text
                    load_grid()

                    T_Amount_Secondary.Text = ""
                    T_AMOUNT_Main.Text = ""
                    T_ChequeNum.Clear()
                    CB_Bank.Text = ""

                End If

            End If
        End If

        ' The save button shows only once the grid holds an entry besides the new-entry row.
        If DG_PMT.Rows.Count = 1 Then
            B_Save_Close.Visible = False
        Else
            B_Save_Close.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Reloads this receipt's entries and recomputes the totals that saving and the fund postings
    ''' read.
    ''' </summary>
    Public Sub load_grid()

        ' The rate and the currency labels are concatenated into the SQL text, and AMOUNT is
        ' rounded to two decimals as in B_Add_Click; only the Divide query also returns E_ID.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            sql = " select id,Amount_USD as [" & Frm_Main.Main_Currency_Label & "],
                AMOUNT_LBP as [" & Frm_Main.Secondary_Currency_Label & "],round((AMOUNT_usd + AMOUNT_lbp * " & Frm_Main.LBP_RATE_Buy.ToString & "),2) AS [AMOUNT],Payment_Type AS [PAYMENT TYPE],Bank,Bank_Number as [CHEQUE NUMBER],CASH_DATE,Credit_Card_Type,A_ID from Supplier_Payment_Details where receipt_number =@Receipt_Number"
        ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            sql = " select id,Amount_USD as [" & Frm_Main.Main_Currency_Label & "],
                AMOUNT_LBP as [" & Frm_Main.Secondary_Currency_Label & "],round((Amount_USD + AMOUNT_LBP / " & Frm_Main.LBP_RATE_Buy.ToString & "),2) AS [AMOUNT],Payment_Type AS [PAYMENT TYPE],Bank,Bank_Number as [CHEQUE NUMBER],CASH_DATE,Credit_Card_Type,E_ID,A_ID from Supplier_Payment_Details where receipt_number =@Receipt_Number"
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text.ToString)
        adp = New SqlDataAdapter(cmd)
        Dim dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt3)
        con.Close()
        DG_PMT.DataSource = dt3
        With DG_PMT
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG_PMT"
            ' Elsewhere the code reads the id at index 1, the main and secondary amounts at 2 and
            ' 3, the combined amount at 4 and the type at 5, so each SELECT column sits one index
            ' to the right. Index 1, the id, is hidden here.
            DG_PMT.Columns(1).Visible = False

            ' With a single currency, indices 3 and 4 are hidden from view, but their values are
            ' still read for the totals.
            If CStr(Frm_Main.Secondary_Currency_Label) = "-" Then
                DG_PMT.Columns(3).Visible = False
                DG_PMT.Columns(4).Visible = False
            End If
        End With

        ' Totals restart at "0" on each reload. With no entries, the first cell read fails and the
        ' Catch leaves them at "0".
        Try
            T_Total.Text = "0"
            T_Total_Cash.Text = "0"
            T_Total_Cheques.Text = "0"
            Total_CASH_MAIN = "0"
            Total_Cash_Secondary = "0"
            Dim x As Integer
            x = 0
            Do
                DG_PMT.Rows(x).DefaultCellStyle.BackColor = Color.White
                DG_PMT.Rows(x).Height = 29
                DG_PMT.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                Dim Balance As String = DG_PMT.Item(4, x).Value.ToString
                ' T_Total sums the combined amount of every row, while the cash and cheque
                ' subtotals follow the type text.
                T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_PMT.Item(4, x).Value.ToString)
                If DG_PMT.Item(5, x).Value.ToString = "CASH" Then
                    T_Total_Cash.Text = CDbl(T_Total_Cash.Text) + CDbl(DG_PMT.Item(4, x).Value.ToString)
                ElseIf DG_PMT.Item(5, x).Value.ToString = "CHEQUE" Then
                    T_Total_Cheques.Text = CDbl(T_Total_Cheques.Text) + CDbl(DG_PMT.Item(4, x).Value.ToString)
                End If

                ' The main and secondary cash sums keep the two currencies apart for the warehouse
                ' accounts in Save_Warehouse_Funds.
                If DG_PMT.Item(5, x).Value.ToString = "CASH" Then
                    Total_CASH_MAIN = CDbl(Total_CASH_MAIN) + CDbl(DG_PMT.Item(2, x).Value.ToString)
                    Total_Cash_Secondary = CDbl(Total_Cash_Secondary) + CDbl(DG_PMT.Item(3, x).Value.ToString)
                End If


                x = x + 1
            Loop Until x = DG_PMT.Rows.Count - 1
        Catch
        End Try
        ' The label shows the balance captured at load minus the grid total. Example: 500 - 150 = 350.
        Account_Balance = CDbl(Balance_Before) - CDbl(T_Total.Text)
        L_Balance.Text = "Balance: " & Account_Balance

        If DG_PMT.Rows.Count = 1 Then
            B_Save_Close.Visible = False
        Else
            B_Save_Close.Visible = True
        End If

    End Sub
    ''' <summary>
    ''' Takes this voucher's cash in each currency and its cheque total off the warehouse's three
    ''' account columns, then logs each nonzero amount in Warehouse_Fund_Statement.
    ''' </summary>
    Public Sub Save_Warehouse_Funds()
        ' An empty warehouse falls back to the configured default.
        If CB_Warehouse.Text = "" Then CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        sql = "Select ID, Account,Account_Cheques,Account_Secondary
                    from Setup_Warehouses 
                    where Warehouse=@Warehouse and delete_Flag='0' "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        ' Reads the first matching undeleted warehouse; with no match there is no row 0 and the
        ' call throws.
        WH_ID = dt.Rows(0).ItemArray(0)
        WH_Account_USD_Before = dt.Rows(0).ItemArray(1)
        WH_Account_Cheques_Before = dt.Rows(0).ItemArray(2)
        WH_Account_Sec_Before = dt.Rows(0).ItemArray(3)
        ' Example: Account 1000 with a main cash sum of 150 gives 850. The cheque total here
        ' includes every cheque row, bank-account cheques too.
        WH_Account_Sec_After = WH_Account_Sec_Before - Total_Cash_Secondary
        WH_Account_USD_After = WH_Account_USD_Before - Total_CASH_MAIN
        WH_Account_Cheques_After = WH_Account_Cheques_Before - T_Total_Cheques.Text

        sql = "Update Setup_Warehouses set Account=@Account, 
                    Account_Cheques=@Account_Cheques, 
                    Account_Secondary=@Account_Secondary
                    where Id=@ID "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Account", WH_Account_USD_After)
        cmd.Parameters.AddWithValue("@Account_Cheques", WH_Account_Cheques_After)
        cmd.Parameters.AddWithValue("@Account_Secondary", WH_Account_Sec_After)
        cmd.Parameters.AddWithValue("@ID", WH_ID)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Each statement line is written only for a nonzero amount; the cheque check compares
        ' against the text "0" that load_grid sets.
        If Total_CASH_MAIN <> 0 Then
            sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Supplier RV',N'MONEY',@Notes,'3')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
            cmd.Parameters.AddWithValue("@WH_ID", WH_ID)
            cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
            cmd.Parameters.AddWithValue("@Debit", Total_CASH_MAIN)
            cmd.Parameters.AddWithValue("@Balance_Before", WH_Account_USD_Before)
            cmd.Parameters.AddWithValue("@Balance_After", WH_Account_USD_After)
            cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If

        If Total_Cash_Secondary <> 0 Then
            sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Supplier RV',N'MONEY SECONDARY',@Notes,'3')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
            cmd.Parameters.AddWithValue("@WH_ID", WH_ID)
            cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
            cmd.Parameters.AddWithValue("@Debit", Total_Cash_Secondary)
            cmd.Parameters.AddWithValue("@Balance_Before", WH_Account_Sec_Before)
            cmd.Parameters.AddWithValue("@Balance_After", WH_Account_Sec_After)
            cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If

        If T_Total_Cheques.Text <> "0" Then
            sql = " Insert Into Warehouse_Fund_Statement (Employee,Remarks,WH_ID,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client PV',N'CHEQUES',@Notes,'3')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
            cmd.Parameters.AddWithValue("@WH_ID", WH_ID)
            cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
            cmd.Parameters.AddWithValue("@Debit", T_Total_Cheques.Text)
            cmd.Parameters.AddWithValue("@Balance_Before", WH_Account_Cheques_Before)
            cmd.Parameters.AddWithValue("@Balance_After", WH_Account_Cheques_After)
            cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If

    End Sub
    Private Sub RB_Cheque_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Cheque.CheckedChanged
        RB_LOAD()
    End Sub

    Private Sub RB_Credit_Card_CheckedChanged(sender As Object, e As EventArgs)
        RB_LOAD()
    End Sub
    Private Sub CB_Credit_Card_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub
    Private Sub CB_Bank_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub T_AMOUNT_Main_TextChanged(sender As Object, e As EventArgs) Handles T_AMOUNT_Main.TextChanged
    End Sub

    Private Sub CB_MY_ACCOUNT_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    ''' <summary>
    ''' Removes one entry after confirmation; clicks on the new-entry row are ignored.
    ''' </summary>
    Private Sub DG_PMT_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_PMT.CellContentClick

        If DG_PMT.SelectedRows(0).Index <> DG_PMT.RowCount - 1 Then
            Dim intResult = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Payment Entry ?", vbCritical + vbYesNo + vbDefaultButton2, "Confirm Delete !")
            If intResult = MsgBoxResult.Yes Then
                ' Column 4 is the combined amount that B_Add_Click took off the bank account for
                ' this row.
                Dim amount_to_be_reversed As Double = DG_PMT.Item(4, DG_PMT.SelectedRows(0).Index).Value.ToString
                'update account balance
                If DG_PMT.Item("A_ID", DG_PMT.SelectedRows(0).Index).Value.ToString <> "" Then

                    A_ID = DG_PMT.Item("A_ID", DG_PMT.SelectedRows(0).Index).Value.ToString

                    sql = " Select Balance from Setup_accounts where ID =@ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", A_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    con.Close()
                    DG_TEMP.DataSource = dt
                    A_Balance_Before = DG_TEMP.Item(0, 0).Value.ToString

                    ' Example: a balance of 600 with a 200 entry returns to 800.
                    A_Balance_After = CDbl(A_Balance_Before) + amount_to_be_reversed
                    sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Delete Supplier PV',@S_ID,@R_ID,@A_ID)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                    cmd.Parameters.AddWithValue("@Credit", CStr(amount_to_be_reversed))
                    cmd.Parameters.AddWithValue("@Balance_Before", A_Balance_Before)
                    cmd.Parameters.AddWithValue("@Balance_After", A_Balance_After)
                    cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                    cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
                    cmd.Parameters.AddWithValue("@A_ID", A_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    sql = " Update Setup_accounts set Balance = @Balance where ID =@ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Balance", A_Balance_After)
                    cmd.Parameters.AddWithValue("@ID", A_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                End If


                'delete
                sql = "Delete Supplier_payment_Details where id = @ID"
                cmd = New SqlCommand(sql, con)
                ' Index 1 holds the row's id.
                cmd.Parameters.AddWithValue("@ID", DG_PMT.Item(1, DG_PMT.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Reloading recomputes the totals and the balance label without the deleted entry.
                load_grid()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Allows digits, backspace (8), the period (46) and the minus sign (45). The minus sign is
    ''' accepted only into an empty box, and a second period is rejected.
    ''' </summary>
    Private Sub T_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_AMOUNT_Main.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_AMOUNT_Main.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If
            If e.KeyChar = "." Then
                If T_AMOUNT_Main.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Swallows every key so the supplier name cannot be typed over.
    ''' </summary>
    Private Sub T_NAME_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_NAME.KeyPress
        e.Handled = True
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same filter as the main amount box, applied to the secondary amount.
    ''' </summary>
    Private Sub T_AMOUNT_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Amount_Secondary.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 45 Then
            'manage negatif entry
            If Asc(e.KeyChar) = 45 Then
                If T_Amount_Secondary.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If
            If e.KeyChar = "." Then
                If T_Amount_Secondary.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    Private Sub T_AMOUNT_LBP_TextChanged(sender As Object, e As EventArgs) Handles T_Amount_Secondary.TextChanged

    End Sub
    ''' <summary>
    ''' Warehouse IDs and account figures used inside Save_Warehouse_Funds, kept as text and
    ''' converted when subtracted.
    ''' </summary>
    Dim WH_ID As String
    Dim WH_Account_USD_Before As String
    Dim WH_Account_USD_After As String
    Dim WH_Account_Cheques_Before As String
    Dim WH_Account_Cheques_After As String
    Dim WH_Account_Sec_Before As String
    Dim WH_Account_Sec_After As String
    ''' <summary>
    ''' Cash-only sums of the main and secondary amounts, set by load_grid.
    ''' </summary>
    Dim Total_CASH_MAIN As String
    Dim Total_Cash_Secondary As String
    ''' <summary>
    ''' The account ID and balance are looked up by name among undeleted accounts. When no row
    ''' matches, A_ID is cleared, which blocks adding a bank account cheque.
    ''' </summary>
    Private Sub CB_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Account.SelectedIndexChanged
        Try
            sql = " Select ID,Balance from Setup_accounts where account =@Account and delete_flag ='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Account", CB_Account.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            A_ID = DG_TEMP.Item(0, 0).Value.ToString
            A_Balance_Before = DG_TEMP.Item(1, 0).Value.ToString
        Catch
            A_ID = ""
        End Try

    End Sub
    Private Sub RB_Safe_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Safe.CheckedChanged
        RB_Load_Source()
    End Sub

    Private Sub RB_Cashier_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Cashier.CheckedChanged
        RB_Load_Source()
    End Sub
    ''' <summary>
    ''' Called from the Safe and Cashier change handlers. Safe and Cashier clear the account so
    ''' their cheques carry no account ID. Bank Account turns off cash and checks RB_Cheque, whose
    ''' change handler then runs RB_LOAD.
    ''' </summary>
    Public Sub RB_Load_Source()
        If RB_Cashier.Checked = True Then
            Source = "Cashier"
            CB_Account.Text = ""
            A_ID = ""

            P_Bank_Account.Visible = False
            RB_Cash.Enabled = True
        ElseIf RB_Safe.Checked = True Then
            Source = "Safe"
            P_Bank_Account.Visible = False
            CB_Account.Text = ""
            A_ID = ""

            RB_Cash.Enabled = True
        ElseIf RB_Bank_Account.Checked = True Then
            Source = "Bank Account"
            RB_Cash.Enabled = False
            RB_Cheque.Checked = True

            P_Bank_Account.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks the apostrophe (39) and accepts every other key.
    ''' </summary>
    Private Sub T_ChequeNum_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_ChequeNum.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_ChequeNum_TextChanged(sender As Object, e As EventArgs) Handles T_ChequeNum.TextChanged

    End Sub

    ''' <summary>
    ''' Blocks the apostrophe (39) in the bank box and accepts every other key.
    ''' </summary>
    Private Sub CB_Bank_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles CB_Bank.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Bank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Bank.SelectedIndexChanged

    End Sub
End Class
