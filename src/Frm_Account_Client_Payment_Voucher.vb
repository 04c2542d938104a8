' Records a payment voucher paid out to a client, built from one or more cash or cheque rows
' stored in Client_PV_Details under a shared receipt number. The load handler picks a mode from
' RECEIVER ("NEW", "PRINT" or "DELETE"). In "NEW" mode, B_Add_Click inserts one row per click in
' its own transaction, and load_grid reloads the rows and rebuilds the totals that every later
' step reads. Saving runs Save_Payment, then, when the "Funds" setting is "True", Generate_Funds
' and Save_Warehouse_Funds, then Print_Receipt, and each of these opens and closes the shared
' connection itself. The fields Transaction_Failed, save and Skip_Close_Confirmation carry state
' between these steps and FormClosing, which undoes the rows of a voucher that was never saved.
Imports System.Configuration
Imports System.Data.SqlClient

Public Class Frm_Account_Client_Payment_Voucher
    ''' <summary>
    ''' sql, con, cmd and adp are shared by every method and reassigned by each query, so no method
    ''' may rely on their values after calling another method.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim temp As Double
    ''' <summary>
    ''' save becomes 1 after Save_Payment commits, or at load in "PRINT" and "DELETE" modes;
    ''' FormClosing removes the receipt's rows only while it is not 1.
    ''' </summary>
    Dim save As Integer
    ''' <summary>
    ''' Set to 1 just before a programmatic close after saving or printing, so FormClosing neither
    ''' asks for confirmation nor undoes anything.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    ''' <summary>
    ''' Holds "CASH" or "CHEQUE", set by RB_LOAD; it stays Nothing until a method button is checked,
    ''' which is why the inserts pass If(Type, "").
    ''' </summary>
    Dim Type As String
    ''' <summary>
    ''' Holds "Safe", "Cashier" or "Bank Account", set by RB_Load_Source; Generate_Funds writes a
    ''' Funds row only for the first two.
    ''' </summary>
    Dim Source As String
    ''' <summary>
    ''' ID of the Setup_Accounts row chosen in CB_Account, or "" when none is chosen or the lookup
    ''' failed.
    ''' </summary>
    Dim A_ID As String
    Dim A_Balance_Before As String
    Dim A_Balance_After As String

    ''' <summary>
    ''' Balance_Before and Balance_After hold numbers as strings; VB converts them implicitly in
    ''' Save_Payment's arithmetic and when they are passed as parameters.
    ''' </summary>
    Public Balance_Before As String
    Public Balance_After As String
    ''' <summary>
    ''' "0" or "" means no linked expense; Print_Receipt overwrites it from the first grid row and
    ''' uses it as the receipt's Invoice_Id when it is not "0".
    ''' </summary>
    Public E_ID As String
    Public Expense As String
    ''' <summary>
    ''' Set by the caller before the form is shown; the load handler branches on "NEW", "PRINT" and
    ''' "DELETE", and B_Save_Close_Click acts only for "NEW" and "PRINT".
    ''' </summary>
    Public RECEIVER As String

    ''' <summary>
    ''' Receives exactly one entry at load, because every branch of the currency check adds one;
    ''' Print_Receipt reads item 0 to spell out the total.
    ''' </summary>
    Dim currencies As New List(Of CurrencyInfo)()

    ''' <summary>
    ''' Filled by Generate_Funds from the newest Funds row, together with the matching After fields
    ''' below.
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
    ''' Filled by Save_Warehouse_Funds from the Setup_Warehouses row named in CB_Warehouse, together
    ''' with the matching After fields.
    ''' </summary>
    Dim WH_ID As String
    Dim WH_Account_USD_Before As String
    Dim WH_Account_USD_After As String
    Dim WH_Account_Cheques_Before As String
    Dim WH_Account_Cheques_After As String
    Dim WH_Account_Sec_Before As String
    Dim WH_Account_Sec_After As String
    ''' <summary>
    ''' Sums of the raw main and secondary amounts over cash rows only, rebuilt by load_grid;
    ''' Save_Warehouse_Funds subtracts them from the warehouse balances.
    ''' </summary>
    Dim Total_CASH_MAIN As String
    Dim Total_Cash_Secondary As String

    ''' <summary>
    ''' Each writing method begins a new transaction on the connection it opens and stores it here;
    ''' its Catch block rolls this transaction back.
    ''' </summary>
    Dim transaction As SqlTransaction = Nothing


    ''' <summary>
    ''' Holds "0" or "1". A failed add or delete leaves "1", which blocks saving until a later add
    ''' or delete succeeds and resets it.
    ''' </summary>
    Dim Transaction_Failed As String = "0"

    ''' <summary>
    ''' Prepares the form for its RECEIVER mode, loads lookup lists and the warehouse list, and
    ''' applies configuration switches for printing, funds and warehouses.
    ''' </summary>
    Private Sub Frm_Account_Client_Payment_Voucher_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        save = 0

        con = New SqlConnection()
        ' The connection string is the first appSettings entry, taken by position rather than by
        ' key, so the order of entries in the configuration file matters.
        con.ConnectionString = ConfigurationManager.AppSettings.[Get](0)
        Skip_Close_Confirmation = 0

        L_Main_Currency.Text = Frm_Main.Main_Currency_Label

        ' A secondary label of "-" means there is no secondary currency, so its label and amount
        ' box are hidden.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Seconday_Currency.Visible = False
            T_Amount_Secondary.Visible = False
        Else
            L_Seconday_Currency.Text = Frm_Main.Secondary_Currency_Label
        End If

        ' Any value other than "False", including a missing key, leaves the print box ticked.
        If System.Configuration.ConfigurationManager.AppSettings.[Get]("Print Voucher Default") = "False" Then
            CB_Print_Voucher.Checked = False
        Else
            CB_Print_Voucher.Checked = True
        End If


        ' A missing or unknown "Currency" value falls back to USD.
        If System.Configuration.ConfigurationManager.AppSettings.[Get]("Currency") = "USD" Then
            currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))
        ElseIf System.Configuration.ConfigurationManager.AppSettings.[Get]("Currency") = "LBP" Then
            currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.LBP))

        Else
            currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))
        End If
        ' Balance_Before is captured from T_Account at load. The caller must fill T_Account before
        ' showing the form, because Save_Payment falls back on this value.
        Balance_Before = T_Account.Text

        ' Banks and accounts are loaded before the mode branch, so they are filled in every mode.
        load_drop_down_lists()
        If RECEIVER = "NEW" Then
            ' The next receipt number is the current maximum plus one; for example, 41 gives 42.
            ' An empty table returns a null, which shows as "" and becomes "1". B_Add_Click takes
            ' the number again with the first row, as another counter may have stored it since.
            sql = " select max(receipt_number) FROM Client_PV_Details  "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            ' The value is read through the DG_Drop grid after binding, not from the DataTable
            ' directly.
            DG_Drop.DataSource = dt1
            T_Receipt_Number.Text = DG_Drop.Item(0, 0).Value.ToString

            If T_Receipt_Number.Text = "" Then
                T_Receipt_Number.Text = "1"
            Else
                T_Receipt_Number.Text = CInt(DG_Drop.Item(0, 0).Value.ToString) + 1
            End If

            ' The cheque insert and the printed receipt use this load-time text, while cash rows
            ' store Now() at the moment they are inserted.
            T_Entry_Date.Text = Now()
        ElseIf RECEIVER = "PRINT" Then
            save = 1
            B_Add.Enabled = False
            DG_PMT.Enabled = False
            B_Save_Close.Text = "Print Payment Voucher"
            load_grid()
            If E_ID <> "0" And E_ID <> "" Then
                'LOAD thE Expense type  NOW


                sql = "Select Expense_Type From expenses where E_ID=@E_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@E_ID", E_ID)
                adp = New SqlDataAdapter(cmd)
                Dim dt1 As DataTable = New DataTable()
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt1)
                con.Close()
                DG_Drop.DataSource = dt1
                ' Only the first returned row is used; if the expense ID matches no row, reading
                ' row 0 throws and the load stops here.
                Expense = DG_Drop.Item(0, 0).Value.ToString
            End If

        ElseIf RECEIVER = "DELETE" Then
            save = 1
            B_Save_Close.Text = "Update Payment Voucher"
            load_grid()
        End If
        ' Normalises E_ID so that later inserts and comparisons see "0" rather than an empty
        ' string.
        If E_ID = "" Then E_ID = "0"



        If ConfigurationManager.AppSettings.[Get]("Funds") = "True" Then
            GB_Payment_Source.Visible = True
        Else
            GB_Payment_Source.Visible = False
        End If
        CB_Warehouse.Text = ConfigurationManager.AppSettings.[Get]("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.[Get]("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights "1", "2" and "4" may pick another warehouse; all others keep the
        ' configured default.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()

        ' The loop body runs before the test, so with no warehouses reading row 0 throws and the
        ' empty Catch leaves the list empty; otherwise it stops once s equals Rows.Count.
        Try
            Dim s As Int16 = 0
            Do

                CB_Warehouse.Items.Add(dt2.Rows(s).ItemArray(0).ToString())
                s = s + 1
            Loop While s <> dt2.Rows.Count
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Completes the voucher in "NEW" mode or reprints it in "PRINT" mode, then closes the form
    ''' without the close prompt.
    ''' </summary>
    Public Sub B_Save_Close_Click(sender As Object, e As EventArgs) Handles B_Save_Close.Click
        ' A row count of 1 means the grid holds only its placeholder row, so no payment has been
        ' added yet.
        If DG_PMT.RowCount = 1 Then
            Cls_Other_Functions.LocalizedMsgBox("You need to add a payment before you save")
            Exit Sub

        End If
        If RECEIVER = "NEW" Then
            If Transaction_Failed = "0" Then
                ' Save_Payment sets Transaction_Failed itself, so the check that follows sees the
                ' result of this save only.
                Save_Payment()
                If Transaction_Failed <> "0" Then Exit Sub
                ' Generate_Funds and Save_Warehouse_Funds each run in a separate transaction after
                ' Save_Payment has committed. A failure in either one shows a message, but
                ' printing and closing still go ahead.
                If ConfigurationManager.AppSettings.[Get]("Funds") = "True" Then
                    Generate_Funds()
                    Save_Warehouse_Funds()
                End If

                Print_Receipt()
                ' The flag is set before Close so that FormClosing neither prompts nor removes the
                ' saved rows.
                Skip_Close_Confirmation = 1
                Me.Close()
            End If
        ElseIf RECEIVER = "PRINT" Then
            If Transaction_Failed = "0" Then
                Print_Receipt()
                Skip_Close_Confirmation = 1
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Takes the voucher's cash and cheque totals out of the chosen warehouse's three balances and
    ''' logs one Warehouse_Fund_Statement row for each kind that is not zero, all in a single
    ''' transaction.
    ''' </summary>
    Sub Save_Warehouse_Funds()


        ' A blank warehouse choice falls back to the configured default before the lookup.
        If CB_Warehouse.Text = "" Then
            CB_Warehouse.Text = ConfigurationManager.AppSettings.[Get]("Default Warehouse").ToString
        End If

        Try

            If (con.State = ConnectionState.Open) Then con.Close()


            con.Open()

            ' Start a local transaction.
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"
            'Get the latest fund status from Warehouses

            sql = "Select ID, Account,Account_Cheques,Account_Secondary
                    from Setup_Warehouses 
                    where Warehouse=@Warehouse and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable()
            ' Must assign both transaction object and connection
            ' to Command object for a pending local transaction
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            ' Only the first matching warehouse row is used; if none matches, reading row 0 throws
            ' and everything in this method is rolled back.
            WH_ID = dt.Rows(0).ItemArray(0)
            WH_Account_USD_Before = dt.Rows(0).ItemArray(1)
            WH_Account_Cheques_Before = dt.Rows(0).ItemArray(2)
            WH_Account_Sec_Before = dt.Rows(0).ItemArray(3)

            ' These fields are strings, and VB converts them for the subtraction. For example, an
            ' Account of 1000 with Total_CASH_MAIN of 250 gives 750.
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
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            'And then insert to warehouse fund
            If Total_CASH_MAIN <> 0 Then

                ' The outflow is recorded as Credit with a fixed Debit of '0'. Notes carries the
                ' receipt number, which ties the row back to the voucher.
                sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Client PV',N'MONEY',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
                cmd.Parameters.AddWithValue("@WH_ID", WH_ID)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@Credit", Total_CASH_MAIN)
                cmd.Parameters.AddWithValue("@Balance_Before", WH_Account_USD_Before)
                cmd.Parameters.AddWithValue("@Balance_After", WH_Account_USD_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            If Total_Cash_Secondary <> 0 Then

                sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Client PV',N'MONEY SECONDARY',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
                cmd.Parameters.AddWithValue("@WH_ID", WH_ID)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@Credit", Total_Cash_Secondary)
                cmd.Parameters.AddWithValue("@Balance_Before", WH_Account_Sec_Before)
                cmd.Parameters.AddWithValue("@Balance_After", WH_Account_Sec_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            ' The cheque total is compared as text; load_grid writes "0" when there are no cheque
            ' rows, so that case adds no row.
            If T_Total_Cheques.Text <> "0" Then

                sql = " Insert Into Warehouse_Fund_Statement (Employee,Remarks,WH_ID,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Client PV',N'CHEQUES',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
                cmd.Parameters.AddWithValue("@WH_ID", WH_ID)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@Credit", T_Total_Cheques.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", WH_Account_Cheques_Before)
                cmd.Parameters.AddWithValue("@Balance_After", WH_Account_Cheques_After)
                cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If


            ' The commit comes after all inserts, so any error also undoes the balance update
            ' above.
            transaction.Commit()

        Catch ex As Exception
            ' The Catch closes the connection and sets the failure flag; Finally closes it again
            ' in case it is still open.
            If Not transaction Is Nothing Then
                ' Rollback transaction.
                transaction.Rollback()
            End If
            If (con.State = ConnectionState.Open) Then con.Close()

            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

        Finally
            If (con.State = ConnectionState.Open) Then con.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Reads the newest Funds snapshot and appends a new Funds row with the safe or cashier
    ''' balances lowered by the voucher totals, plus one Fund_Statement row per non-zero kind.
    ''' </summary>
    Sub Generate_Funds()
        ' The Safe branch stamps Last_Modified with this captured time, while the Cashier branch
        ' calls Now() again.
        Dim NOW_d As String = Now()

        Try

            If (con.State = ConnectionState.Open) Then con.Close()


            con.Open()

            ' Start a local transaction.
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"
            'Get the latest fund status 
            sql = "Select TOP (5) Safe_Cash,  Cashier_Cash,Safe_Cheques,Cashier_Cheques  from Funds order by ID desc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable()
            ' Must assign both transaction object and connection
            ' to Command object for a pending local transaction
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            DG_TEMP.DataSource = dt
            Safe_Cash_Before = DG_TEMP.Item(0, 0).Value.ToString
            Cashier_Cash_Before = DG_TEMP.Item(1, 0).Value.ToString
            Safe_Cheques_Before = DG_TEMP.Item(2, 0).Value.ToString
            Cashier_Cheques_Before = DG_TEMP.Item(3, 0).Value.ToString
            ' Both After values are computed, but each branch stores only its own drawer's After
            ' value and keeps the other drawer's Before value. For example, with Safe_Cash 5000,
            ' Cashier_Cash 800 and a cash total of 300, a Safe source writes 4700 and 800.
            Safe_Cash_After = Safe_Cash_Before - CDbl(T_Total_Cash.Text)
            Cashier_Cash_After = Cashier_Cash_Before - CDbl(T_Total_Cash.Text)

            Safe_Cheques_After = Safe_Cheques_Before - T_Total_Cheques.Text
            Cashier_Cheques_After = Cashier_Cheques_Before - T_Total_Cheques.Text

            ' When Source is "Bank Account" or unset, neither branch runs, and the transaction
            ' commits with nothing written.
            If Source = "Safe" Then
                sql = "Insert into funds(Warehouse,Safe_Cash,Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Safe_Cash", Safe_Cash_After)
                cmd.Parameters.AddWithValue("@Cashier_Cash", Cashier_Cash_Before)
                cmd.Parameters.AddWithValue("@Safe_Cheques", Safe_Cheques_After)
                cmd.Parameters.AddWithValue("@Cashier_Cheques", Cashier_Cheques_Before)
                cmd.Parameters.AddWithValue("@Last_Modified", NOW_d)
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
                ' T_Total_Cash holds converted amounts from the grid's amount column, unlike the
                ' raw per-currency sums used for warehouses.
                If T_Total_Cash.Text <> "0" Then

                    sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Safe','Client PV',N'CASH',@Notes,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                    cmd.Parameters.AddWithValue("@Credit", T_Total_Cash.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cash_Before)
                    cmd.Parameters.AddWithValue("@Balance_After", Safe_Cash_After)
                    cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                If T_Total_Cheques.Text <> "0" Then

                    sql = " Insert Into Fund_Statement ( warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Safe','Client PV',N'CHEQUES',@Notes,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                    cmd.Parameters.AddWithValue("@Credit", T_Total_Cheques.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Safe_Cheques_Before)
                    cmd.Parameters.AddWithValue("@Balance_After", Safe_Cheques_After)
                    cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
            ElseIf Source = "Cashier" Then
                sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Safe_Cash", Safe_Cash_Before)
                cmd.Parameters.AddWithValue("@Cashier_Cash", Cashier_Cash_After)
                cmd.Parameters.AddWithValue("@Safe_Cheques", Safe_Cheques_Before)
                cmd.Parameters.AddWithValue("@Cashier_Cheques", Cashier_Cheques_After)
                cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now()))
                cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
                If T_Total_Cash.Text <> "0" Then

                    sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Client PV',N'CASH',@Notes,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                    cmd.Parameters.AddWithValue("@Credit", T_Total_Cash.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cash_Before)
                    cmd.Parameters.AddWithValue("@Balance_After", Cashier_Cash_After)
                    cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                If T_Total_Cheques.Text <> "0" Then

                    sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Cashier','Client PV',N'CHEQUES',@Notes,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                    cmd.Parameters.AddWithValue("@Credit", T_Total_Cheques.Text)
                    cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cheques_Before)
                    cmd.Parameters.AddWithValue("@Balance_After", Cashier_Cheques_After)
                    cmd.Parameters.AddWithValue("@Notes", T_Receipt_Number.Text)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
            End If




            transaction.Commit()

        Catch ex As Exception
            If Not transaction Is Nothing Then
                ' Rollback transaction.
                transaction.Rollback()
            End If
            If (con.State = ConnectionState.Open) Then con.Close()

            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

        Finally
            If (con.State = ConnectionState.Open) Then con.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Applies the whole voucher to the client: it rereads the balance under lock, computes the new
    ''' balance, stores it, and adds one Client_Statement row, all in one transaction.
    ''' </summary>
    Sub Save_Payment()

        Try

            If (con.State = ConnectionState.Open) Then con.Close()


            con.Open()

            ' Start a local transaction.
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            ' A T_S_ID of "0" means no client, so the transaction commits empty and save still
            ' becomes 1.
            If T_S_ID.Text <> "0" Then

                ' updlock keeps the client row locked until the commit, so another save cannot
                ' change the balance between this read and the update.
                sql = "Select Account_Balance from Clients with (updlock) where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ID", T_S_ID.Text)
                cmd.Transaction = transaction
                Dim Current_Balance As Object = cmd.ExecuteScalar()
                ' The stored balance is already lowered by this voucher's cheque rows, so they are
                ' added back to give the balance before the voucher.
                If Current_Balance IsNot Nothing AndAlso Not IsDBNull(Current_Balance) Then Balance_Before = CDbl(Current_Balance) + CDbl(T_Total_Cheques.Text)
                ' Example: a stored balance of 100 with cheques of 40 gives Balance_Before 140;
                ' with T_Total 60 (cash 20 plus cheque 40), Balance_After becomes 200.
                Balance_After = CDbl(Balance_Before) + CDbl(T_Total.Text)
                sql = "Update Clients set Account_Balance=@Balance where ID=@ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Balance", Balance_After)
                cmd.Parameters.AddWithValue("@ID", T_S_ID.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
                ' The voucher total is written as Debit with Credit '0', and the entry date comes
                ' from the DTP_Entry_Date picker.
                sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Client PV',@C_ID,@R_ID,'3')"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", DTP_Entry_Date.Text)
                cmd.Parameters.AddWithValue("@Debit", T_Total.Text)
                cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
                cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
                cmd.Parameters.AddWithValue("@C_ID", T_S_ID.Text)
                cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
                ' T_Account shows the new balance; Print_Receipt later sends it in the Total_LBP
                ' column.
                T_Account.Text = Balance_After
            End If

            transaction.Commit()
            ' save is set only after the commit, so a failed save still lets FormClosing remove
            ' the rows.
            save = 1
        Catch ex As Exception
            If Not transaction Is Nothing Then
                ' Rollback transaction.
                transaction.Rollback()
            End If
            If (con.State = ConnectionState.Open) Then con.Close()

            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

        Finally
            If (con.State = ConnectionState.Open) Then con.Close()
        End Try


    End Sub
    ''' <summary>
    ''' When printing is ticked, replaces the contents of Z_Receipt and Z_Receipt_Details with this
    ''' voucher's header and rows. None of these statements run in a transaction.
    ''' </summary>
    Sub Print_Receipt()
        If CB_Print_Voucher.Checked = True Then


            'Truncate the Z_Receipt temp tables, then insert the data to print
            Try
                ' The total is spelled out using the currency chosen at load; if the conversion
                ' throws, for example on a non-numeric total, the text is left empty and printing
                ' continues.
                Dim _number As New ToWord(Convert.ToDecimal(T_Total.Text), currencies(0))
                T_Invoice_txt.Text = _number.ConvertToEnglish()
            Catch
                T_Invoice_txt.Text = String.Empty
            End Try
            ' Truncating both tables first means they hold only this voucher. Each statement opens
            ' and closes the connection on its own.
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

            Dim Receipt_Number As String
            Try
                ' E_ID is read from column 10 of the first grid row; if that throws, the Catch
                ' keeps the earlier E_ID.
                E_ID = DG_PMT.Item(10, 0).Value.ToString
            Catch
            End Try

            Receipt_Number = T_Receipt_Number.Text


            If E_ID = "" Then
                E_ID = "0"
            End If


            ' Both branches use the same insert. Only Invoice_Id differs: it is the expense ID
            ' when one is linked, otherwise the receipt number.
            If E_ID <> "0" Then
                sql = "Insert into Z_Receipt (Entry_Date,Value_Date,Invoice_Id,Total,C_ID,Client_Name,MOF,Invoice_txt,Phone,Address,Total_LBP) values  (@Entry_Date,@Value_Date,@Invoice_Id,@Total,@C_ID,@Client_Name,@MOF,@Invoice_txt,@Phone,@Address,@Total_LBP)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Invoice_Id", E_ID)
            Else

                sql = "Insert into Z_Receipt (Entry_Date,Value_Date,Invoice_Id,Total,C_ID,Client_Name,MOF,Invoice_txt,Phone,Address,Total_LBP) values  (@Entry_Date,@Value_Date,@Invoice_Id,@Total,@C_ID,@Client_Name,@MOF,@Invoice_txt,@Phone,@Address,@Total_LBP)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Invoice_Id", T_Receipt_Number.Text)
            End If
            cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Value_Date", DTP_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Total", T_Total.Text)
            cmd.Parameters.AddWithValue("@C_ID", T_S_ID.Text)
            cmd.Parameters.AddWithValue("@Client_Name", T_NAME.Text)
            cmd.Parameters.AddWithValue("@MOF", T_MOF.Text)
            cmd.Parameters.AddWithValue("@Invoice_txt", T_Invoice_txt.Text)
            cmd.Parameters.AddWithValue("@Phone", T_Mobile.Text)
            ' The expense type fills the Address column, and a Nothing value becomes an empty
            ' string.
            cmd.Parameters.AddWithValue("@Address", If(Expense, ""))
            cmd.Parameters.AddWithValue("@Total_LBP", T_Account.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Try




                'Insert the details in the Z_Receipt_Details which will show all of theup/down details in the grid
                Dim s As Int16 = 0
                Do


                    sql = "insert into Z_Receipt_DETAILS (Price, Type,Bank,Cheque_Number,Cash_Date) values (@Price,@Type,@Bank,@Cheque_Number,@Cash_Date)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Price", DG_PMT.Item(4, s).Value.ToString)
                    cmd.Parameters.AddWithValue("@Type", DG_PMT.Item(5, s).Value.ToString)
                    cmd.Parameters.AddWithValue("@Bank", DG_PMT.Item(6, s).Value.ToString)
                    cmd.Parameters.AddWithValue("@Cheque_Number", DG_PMT.Item(7, s).Value.ToString)
                    cmd.Parameters.AddWithValue("@Cash_Date", DG_PMT.Item(8, s).Value.ToString)


                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    s = s + 1
                Loop While s <> DG_PMT.Rows.Count - 1

            Catch
            End Try
        End If 'if print vocher is unmarked

    End Sub


    ''' <summary>
    ''' Fills CB_Bank from Setup_Bank and CB_Account from the undeleted Setup_Accounts rows in ID
    ''' order, reading the values back through bound grids.
    ''' </summary>
    Sub load_drop_down_lists()
        Try
            CB_Bank.Items.Clear()
            sql = " select Bank FROM Setup_Bank "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Drop.DataSource = dt
            Try
                Dim s As Int16 = 0
                ' The loop stops at the grid's Rows.Count - 1, leaving out its last row. Because
                ' the test comes after the body, an unexpected count ends in an exception that the
                ' empty Catch absorbs, keeping the items already added.
                Do

                    CB_Bank.Items.Add(DG_Drop.Item(0, s).Value.ToString)
                    s = s + 1
                Loop While s <> DG_Drop.Rows.Count - 1
            Catch
            End Try


            'MY ACCOUNT CB
            A_ID = ""
            CB_Account.Items.Clear()
            sql = " select Account FROM Setup_Accounts where delete_flag='0' order by id asc "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt1 As DataTable = New DataTable()
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            con.Close()
            DG_TEMP.DataSource = dt1
            Try
                Dim s As Int16 = 0
                Do
                    CB_Account.Items.Add(DG_TEMP.Item(0, s).Value.ToString)
                    s = s + 1
                Loop While s <> DG_TEMP.Rows.Count - 1
            Catch
            End Try

        Catch
        End Try
    End Sub

    Private Sub RB_Cash_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Cash.CheckedChanged

        RB_LOAD()
    End Sub

    ''' <summary>
    ''' Shows the cheque panel only for the cheque method. If neither button is checked, Type keeps
    ''' its last value.
    ''' </summary>
    Sub RB_LOAD()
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


    ''' <summary>
    ''' Validates the entry and inserts one payment row under the current receipt number in a
    ''' transaction; cheque rows also lower the client's balance at once and, for a bank-account
    ''' source, the account's balance. On success it reloads the grid.
    ''' </summary>
    Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        ' A payment source is required only in "NEW" mode. At least one amount must be neither
        ' empty nor "0", and a method must be chosen.
        If RB_Cashier.Checked = False And RB_Safe.Checked = False And RB_Bank_Account.Checked = False And RECEIVER = "NEW" Then
            Cls_Other_Functions.LocalizedMsgBox("Payment Source is mandatory")
            Exit Sub
        ElseIf (T_AMOUNT_Main.Text = "0" Or T_AMOUNT_Main.Text = "") And (T_Amount_Secondary.Text = "0" Or T_Amount_Secondary.Text = "") Then
            Cls_Other_Functions.LocalizedMsgBox("Payment Amount is mandatory")
            Exit Sub
        ElseIf RB_Cash.Checked = False And RB_Cheque.Checked = False Then

            Cls_Other_Functions.LocalizedMsgBox("Payment Method is mandatory")
            Exit Sub
        End If


        Try


            ' A transaction is begun only when the connection is closed. Every path in this form
            ' closes it after use, so it is normally closed at this point.
            If (con.State = ConnectionState.Closed) Then
                con.Open()


                ' Start a local transaction.
                transaction = con.BeginTransaction()

            End If
            Transaction_Failed = "0"
            ' A new voucher with no rows yet takes the next free number, in this transaction.
            If RECEIVER = "NEW" And DG_PMT.Rows.Count = 1 Then
                sql = " select isnull(max(receipt_number),0) + 1 FROM Client_PV_Details  "
                cmd = New SqlCommand(sql, con)
                cmd.Transaction = transaction
                T_Receipt_Number.Text = CInt(cmd.ExecuteScalar())
            End If

            ' Blank amounts become "0" so that CDbl succeeds and the inserts store 0.
            If T_AMOUNT_Main.Text = "" Then
                T_AMOUNT_Main.Text = "0"
            End If
            If T_Amount_Secondary.Text = "" Then
                T_Amount_Secondary.Text = "0"
            End If

            ' A cash row stores E_ID and the client name, today's date as Value_Date, and the buy
            ' rate.
            If RB_Cash.Checked = True Then


                sql = "Insert into Client_PV_Details (Warehouse,E_ID,Name,Receipt_Number,Entry_Date,Value_Date,
                Amount_USD,Amount_LBP,Currency_Rate,
                    Payment_Type,C_ID,Operator,Operation_Day,operation_day_order_id,shift_id) values
                    (@Warehouse,@E_ID,@Name,@Receipt_Number,@Entry_Date,@Value_Date,
                    @Amount_USD,@Amount_LBP,@Currency_Rate,@Payment_Type,
                    @C_ID,@Operator,@Operation_Day,
                    @Operation_Day_Order_ID,@Shift_ID)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@E_ID", E_ID)
                cmd.Parameters.AddWithValue("@Name", T_NAME.Text)
                cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text)
                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                cmd.Parameters.AddWithValue("@Value_Date", CStr(Today))
                cmd.Parameters.AddWithValue("@Amount_USD", T_AMOUNT_Main.Text)
                cmd.Parameters.AddWithValue("@Amount_LBP", T_Amount_Secondary.Text)
                cmd.Parameters.AddWithValue("@Currency_Rate", Frm_Main.LBP_RATE_Buy.ToString())
                cmd.Parameters.AddWithValue("@Payment_Type", If(Type, ""))
                cmd.Parameters.AddWithValue("@C_ID", T_S_ID.Text)
                cmd.Parameters.AddWithValue("@Operator", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
                cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
                cmd.Transaction = transaction

                cmd.ExecuteNonQuery()
                Dim LBP_Rate As String = Frm_Main.LBP_RATE_Buy
                ''Multiply
                If ConfigurationManager.AppSettings.[Get]("Currency Control") = "Multiply" Then
                    T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + CDbl(T_Amount_Secondary.Text) * CDbl(Frm_Main.LBP_RATE_Buy.ToString())
                    T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)
                ElseIf ConfigurationManager.AppSettings.[Get]("Currency Control") = "Divide" Then
                    T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + CDbl(T_Amount_Secondary.Text) / CDbl(Frm_Main.LBP_RATE_Buy.ToString())
                    T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)

                End If
                T_Amount_Secondary.Text = ""
                T_AMOUNT_Main.Text = ""
            ElseIf RB_Cheque.Checked = True Then

                ' A missing cheque number or bank only shows a message; the transaction then
                ' commits with nothing inserted, and the grid is reloaded.
                If T_ChequeNum.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Cheque Number is mandatory")
                ElseIf CB_Bank.Text = "" Then
                    Cls_Other_Functions.LocalizedMsgBox("Bank Selection is mandatory")
                Else
                    ' A cheque row adds the bank, the cheque number and the cash date, and takes
                    ' its dates from T_Entry_Date and DTP_Entry_Date rather than from the clock.
                    sql = "Insert into Client_PV_Details (Warehouse,Receipt_Number,Entry_Date,Value_Date,Amount_USD,Amount_LBP,Currency_Rate,
                    Payment_Type,C_ID,Operator,Bank,Bank_Number,Cash_Date,Operation_Day,Operation_Day_Order_ID,shift_id) values
                    (@Warehouse,@Receipt_Number,@Entry_Date,@Value_Date,
                @Amount_USD,@Amount_LBP,@Currency_Rate,@Payment_Type,@C_ID,@Operator,@Bank,@Bank_Number,@Cash_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text.ToString)
                    cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text.ToString)
                    cmd.Parameters.AddWithValue("@Value_Date", DTP_Entry_Date.Text.ToString)
                    cmd.Parameters.AddWithValue("@Amount_USD", T_AMOUNT_Main.Text)
                    cmd.Parameters.AddWithValue("@Amount_LBP", T_Amount_Secondary.Text)
                    cmd.Parameters.AddWithValue("@Currency_Rate", Frm_Main.LBP_RATE_SELL.ToString())
                    cmd.Parameters.AddWithValue("@Payment_Type", If(Type, ""))
                    cmd.Parameters.AddWithValue("@C_ID", T_S_ID.Text.ToString)
                    cmd.Parameters.AddWithValue("@Operator", Frm_Login.T_USER.Text)
                    cmd.Parameters.AddWithValue("@Bank", CB_Bank.Text)
                    cmd.Parameters.AddWithValue("@Bank_Number", T_ChequeNum.Text)
                    cmd.Parameters.AddWithValue("@Cash_Date", DTP_Cash_Date.Text)
                    cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
                    cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
                    cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                    ''Multiply
                    If ConfigurationManager.AppSettings.[Get]("Currency Control") = "Multiply" Then
                        T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + CDbl(T_Amount_Secondary.Text) * CDbl(Frm_Main.LBP_RATE_Buy.ToString())
                        T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)
                    ElseIf ConfigurationManager.AppSettings.[Get]("Currency Control") = "Divide" Then
                        T_Amount.Text = CDbl(T_AMOUNT_Main.Text) + CDbl(T_Amount_Secondary.Text) / CDbl(Frm_Main.LBP_RATE_Buy.ToString())
                        T_Amount.Text = Math.Round(CDbl(T_Amount.Text), 2)

                    End If

                    ' Cheque rows reduce the client's balance at once by the converted amount,
                    ' rounded in SQL to 2 decimals. FormClosing adds the cheque total back if the
                    ' voucher is abandoned.
                    sql = "Update Clients set account_balance =round(account_balance-@Amount,2) where id= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Amount", CDbl(T_Amount.Text.ToString))
                    cmd.Parameters.AddWithValue("@ID", T_S_ID.Text.ToString())
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()


                    'Update the cashbook/bank 

                    If RB_Bank_Account.Checked = True Then
                        'Get Balance BEfore
                        sql = " Select Balance from Setup_accounts where ID =@ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", If(A_ID, ""))
                        adp = New SqlDataAdapter(cmd)
                        Dim dt As DataTable = New DataTable()
                        cmd.Transaction = transaction
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dt)
                        DG_TEMP.DataSource = dt
                        A_Balance_Before = DG_TEMP.Item(0, 0).Value.ToString

                        ' Example: a balance of 2000 and a cheque converted to 150 give 1850. The
                        ' history row below records Debit 150, which Give_Back_Bank_Cheque later
                        ' matches by R_ID, S_ID and Debit.
                        A_Balance_After = CDbl(A_Balance_Before) - CDbl(T_Amount.Text)


                        sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Client PV',@S_ID,@R_ID,@A_ID)"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
                        cmd.Parameters.AddWithValue("@Debit", T_Amount.Text)
                        cmd.Parameters.AddWithValue("@Balance_Before", A_Balance_Before)
                        cmd.Parameters.AddWithValue("@Balance_After", A_Balance_After)
                        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                        cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
                        cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        sql = " Update Setup_accounts set Balance = @Balance where ID =@ID"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Balance", A_Balance_After)
                        cmd.Parameters.AddWithValue("@ID", If(A_ID, ""))
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                    End If
                End If


            End If


            ' A single commit stores the row, the client balance change and any bank change
            ' together.
            transaction.Commit()

        Catch ex As Exception
            If Not transaction Is Nothing Then
                ' Rollback transaction.
                transaction.Rollback()
            End If
            If (con.State = ConnectionState.Open) Then con.Close()

            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

        Finally
            If (con.State = ConnectionState.Open) Then con.Close()

        End Try
        ' Reloading the grid recomputes the totals and the Save button's visibility, then the
        ' entry fields are cleared for the next payment.
        If Transaction_Failed = "0" Then

            load_grid()

            T_Amount_Secondary.Text = ""
            T_AMOUNT_Main.Text = ""
            T_ChequeNum.Clear()
            CB_Bank.Text = ""
            If DG_PMT.Rows.Count = 1 Then
                B_Save_Close.Visible = False
            Else
                B_Save_Close.Visible = True
            End If
        End If
    End Sub


    ''' <summary>
    ''' Loads every row of the current receipt number, computing AMOUNT in SQL with the same
    ''' buy-rate rule as B_Add_Click, then rebuilds all totals from the grid.
    ''' </summary>
    Sub load_grid()
        If System.Configuration.ConfigurationManager.AppSettings.[Get]("Currency Control") = "Multiply" Then
            ' The currency labels and the rate are concatenated into the SQL text as column names
            ' and a literal, while the receipt number is passed as a parameter.
            sql = " select id,Amount_USD as [" + Frm_Main.Main_Currency_Label + "],
            AMOUNT_LBP as [" + Frm_Main.Secondary_Currency_Label + "],round((Amount_USD + AMOUNT_LBP * " + Frm_Main.LBP_RATE_Buy.ToString + "),2) AS [AMOUNT],
                Payment_Type AS [PAYMENT TYPE],Bank,Bank_Number as [CHEQUE NUMBER],CASH_DATE,Credit_Card_Type,E_ID,Amount_USD,Amount_LBP from Client_PV_Details 
                        where receipt_number =@Receipt_Number"
        ElseIf System.Configuration.ConfigurationManager.AppSettings.[Get]("Currency Control") = "Divide" Then
            sql = " select id,Amount_USD as [" + Frm_Main.Main_Currency_Label + "],
                AMOUNT_LBP as [" + Frm_Main.Secondary_Currency_Label + "],
            round((Amount_USD + AMOUNT_LBP / " + Frm_Main.LBP_RATE_Buy.ToString + "),2) AS [AMOUNT],Payment_Type AS [PAYMENT TYPE],Bank,Bank_Number as [CHEQUE NUMBER],CASH_DATE,Credit_Card_Type,E_ID,Amount_USD,Amount_LBP from Client_PV_Details where receipt_number =@Receipt_Number"

        End If

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text.ToString)
        adp = New SqlDataAdapter(cmd)
        Dim dt1 As DataTable = New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt1)
        con.Close()
        DG_PMT.DataSource = dt1
        With DG_PMT
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG_PMT"
            ' The raw Amount_USD and Amount_LBP columns stay in the grid, hidden, because the
            ' totals below read them by name.
            DG_PMT.Columns(1).Visible = False
            DG_PMT.Columns("Amount_USD").Visible = False
            DG_PMT.Columns("Amount_LBP").Visible = False
            If Frm_Main.Secondary_Currency_Label = "-" Then
                DG_PMT.Columns(3).Visible = False
                DG_PMT.Columns(4).Visible = False
            End If

        End With
        ' All totals are reset before summing. For example, a cash row of 20 (main 20, secondary
        ' 0) and a cheque row of 40 give T_Total 60, T_Total_Cash 20, T_Total_Cheques 40,
        ' Total_CASH_MAIN 20 and Total_Cash_Secondary 0.
        Try
            T_Total.Text = "0"
            T_Total_Cash.Text = "0"
            Total_CASH_MAIN = "0"
            Total_Cash_Secondary = "0"

            T_Total_Cheques.Text = "0"

            Dim s As Integer = 0
            ' The loop stops at Rows.Count - 1 to skip the placeholder row. With no data rows,
            ' reading the placeholder throws, the Catch absorbs it, and every total stays "0".
            Do
                DG_PMT.Rows(s).DefaultCellStyle.BackColor = Color.White

                DG_PMT.Rows(s).Height = 29
                DG_PMT.Rows(s).DefaultCellStyle.ForeColor = Color.Black

                Dim a As String = DG_PMT.Item(4, s).Value.ToString

                T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_PMT.Item(4, s).Value.ToString)
                ' Column 4 is read as the row's converted amount and column 5 as its payment type;
                ' rows of any other type count only toward T_Total.
                If DG_PMT.Item(5, s).Value.ToString = "CASH" Then
                    T_Total_Cash.Text = CDbl(T_Total_Cash.Text) + CDbl(DG_PMT.Item(4, s).Value.ToString)
                    Total_CASH_MAIN = CDbl(Total_CASH_MAIN) + CDbl(DG_PMT.Item("Amount_USD", s).Value.ToString)
                    Total_Cash_Secondary = CDbl(Total_Cash_Secondary) + CDbl(DG_PMT.Item("Amount_LBP", s).Value.ToString)
                ElseIf DG_PMT.Item(5, s).Value.ToString = "CHEQUE" Then
                    T_Total_Cheques.Text = CDbl(T_Total_Cheques.Text) + CDbl(DG_PMT.Item(4, s).Value.ToString)
                End If

                s = s + 1
            Loop While s <> DG_PMT.Rows.Count - 1
        Catch
        End Try
        ' The Save button is hidden while only the placeholder row is present.
        If DG_PMT.Rows.Count = 1 Then
            B_Save_Close.Visible = False
        Else
            B_Save_Close.Visible = True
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

    Private Sub CB_MY_ACCOUNT_KeyPress(sender As Object, e As KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub L_Bank_Click(sender As Object, e As EventArgs) Handles L_Bank.Click

    End Sub

    ''' <summary>
    ''' Gives a cheque row's amount back to the bank account that its 'Client PV' history row took it
    ''' from, with a 'Delete Client PV' history row naming that row in Notes, so each is given back
    ''' once. Nothing happens for a cheque not paid from a bank account. The caller opens the
    ''' connection and passes its transaction, if any.
    ''' </summary>
    Private Sub Give_Back_Bank_Cheque(ByVal Amount As Double, ByVal tx As SqlTransaction)
        ' Finds the oldest 'Client PV' bank row of this receipt, client and amount whose ID is not
        ' already named in the Notes of a 'Delete Client PV' row. For example, with two cheques of
        ' 100, the first give-back takes the row with the lower ID and the second takes the other
        ' one.
        sql = " Select top 1 ID,A_ID,Debit from Bank_History where Reference='Client PV' and R_ID=@R_ID and S_ID=@S_ID and Debit=@Amount and ID not in (select Notes from Bank_History where Reference='Delete Client PV' and R_ID=@R_ID) order by ID"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
        cmd.Parameters.AddWithValue("@Amount", Amount)
        adp = New SqlDataAdapter(cmd)
        Dim dt As DataTable = New DataTable()
        adp.Fill(dt)
        ' No matching row means the cheque was not paid from a bank account, so nothing is given
        ' back.
        If dt.Rows.Count = 0 Then Exit Sub
        ' The history row takes its balances from the account in SQL itself. For example, a
        ' balance of 1850 and a credit of 150 give before 1850 and after 2000.
        sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) select @Warehouse,@Entry_Date,'0',@Credit,Balance,Balance + @Credit,'Delete Client PV',@S_ID,@R_ID,ID,@Notes from Setup_accounts where ID=@A_ID"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now()))
        cmd.Parameters.AddWithValue("@Credit", dt.Rows(0)("Debit"))
        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
        cmd.Parameters.AddWithValue("@R_ID", T_Receipt_Number.Text)
        cmd.Parameters.AddWithValue("@Notes", dt.Rows(0)("ID").ToString)
        cmd.Parameters.AddWithValue("@A_ID", dt.Rows(0)("A_ID"))
        cmd.ExecuteNonQuery()
        ' The update runs after the insert, so the insert has already captured the balance as it
        ' was before the update.
        sql = " Update Setup_accounts set Balance = Balance + @Credit where ID =@ID"
        cmd = New SqlCommand(sql, con, tx)
        cmd.Parameters.AddWithValue("@Credit", dt.Rows(0)("Debit"))
        cmd.Parameters.AddWithValue("@ID", dt.Rows(0)("A_ID"))
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Deletes the clicked payment row after confirmation. For a cheque row it also adds the amount
    ''' back to the client and gives the bank amount back, all in one transaction.
    ''' </summary>
    Private Sub DG_PMT_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_PMT.CellContentClick


        ' The last index is the placeholder row, so clicking it does nothing.
        If Me.DG_PMT.SelectedRows(0).Index <> DG_PMT.RowCount - 1 Then
            Dim Result As Object = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Payment Entry ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm Delete !")
            If Result = MsgBoxResult.Yes Then


                Try


                    If (con.State = ConnectionState.Closed) Then
                        con.Open()


                        ' Start a local transaction.
                        transaction = con.BeginTransaction()

                    End If
                    Transaction_Failed = "0"
                    ' Errors from the delete are passed on to the outer handler, which rolls back and
                    ' reports them.
                    Try
                        Dim Amount_To_Remove As Double
                        ' The amount text in column 4 is converted implicitly to Double.
                        Amount_To_Remove = DG_PMT.Item(4, Me.DG_PMT.SelectedRows(0).Index).Value.ToString

                        sql = "Delete Client_PV_Details where id = @ID"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", DG_PMT.Item(1, Me.DG_PMT.SelectedRows(0).Index).Value.ToString)
                        cmd.Transaction = transaction

                        cmd.ExecuteNonQuery()

                        ' Only cheque rows lowered the client balance when they were added, so
                        ' only they are reversed here; cash rows are simply deleted. For example,
                        ' removing a cheque of 40 raises the balance by 40.
                        If DG_PMT.Item(5, Me.DG_PMT.SelectedRows(0).Index).Value.ToString = "CHEQUE" Then
                            sql = "Update Clients set account_balance =round(account_balance+@Amount,2) where id= @ID"
                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Amount", Amount_To_Remove)
                            cmd.Parameters.AddWithValue("@ID", T_S_ID.Text.ToString())
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()
                            Give_Back_Bank_Cheque(Amount_To_Remove, transaction)
                        End If

                    Catch
                        Throw
                    End Try

                    transaction.Commit()

                Catch ex As Exception
                    If Not transaction Is Nothing Then
                        ' Rollback transaction.
                        transaction.Rollback()
                    End If
                    If (con.State = ConnectionState.Open) Then con.Close()

                    Transaction_Failed = "1"
                    Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")

                Finally
                    If (con.State = ConnectionState.Open) Then con.Close()

                End Try
                ' Reloading recomputes the totals and the Save button's visibility after a
                ' successful delete.
                If Transaction_Failed = "0" Then

                    load_grid()
                End If


            End If   ' this was added because if u press No ...it deletes the entire row
        End If



    End Sub

    ''' <summary>
    ''' Allows digits, the minus sign only while the box is empty, at most one decimal point, and
    ''' the other listed key code; every other key is swallowed.
    ''' </summary>
    Private Sub T_USD_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_AMOUNT_Main.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then ' STOP IF USER PRESS THE MINUS SIGN AFTER WRITING A VALUE IN THE TEXTBOX
                If T_AMOUNT_Main.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            End If
            If e.KeyChar = "." Then
                If Me.T_AMOUNT_Main.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Swallowing every key makes the name read-only for typing.
    ''' </summary>
    Private Sub T_NAME_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_NAME.KeyPress
        e.Handled = True
    End Sub

    Private Sub B_CLOSE_Click_1(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Same rule as the main amount box, except that the decimal point is not in the allowed list,
    ''' so only whole numbers can be typed here.
    ''' </summary>
    Private Sub T_AMOUNT_LBP_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Amount_Secondary.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then ' STOP IF USER PRESS THE MINUS SIGN AFTER WRITING A VALUE IN THE TEXTBOX
                If T_Amount_Secondary.Text = "" Then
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

    Private Sub T_AMOUNT_LBP_TextChanged(sender As Object, e As EventArgs) Handles T_Amount_Secondary.TextChanged

    End Sub

    ''' <summary>
    ''' Looks up the chosen account's ID and balance. No match or an error leaves A_ID as "", and
    ''' B_Add_Click rereads the balance inside its transaction anyway.
    ''' </summary>
    Private Sub CB_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Account.SelectedIndexChanged
        Try
            sql = " Select ID,Balance from Setup_accounts where account =@Account and delete_flag ='0'  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Account", CB_Account.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As DataTable = New DataTable()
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
    Private Sub T_ChequeNum_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_ChequeNum.KeyPress
        If Asc(e.KeyChar) = 39 Then 'BLOCK SINGLE QUOTES
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub T_ChequeNum_TextChanged(sender As Object, e As EventArgs) Handles T_ChequeNum.TextChanged

    End Sub
    Private Sub CB_Bank_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles CB_Bank.KeyPress
        If Asc(e.KeyChar) = 39 Then 'BLOCK SINGLE QUOTES
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    Private Sub CB_Bank_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Bank.SelectedIndexChanged

    End Sub
    ''' <summary>
    ''' Sets Source from the checked button. Cashier and Safe clear any chosen account and allow
    ''' cash; Bank Account forces the cheque method and shows the account panel.
    ''' </summary>
    Sub RB_Load_Source()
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
    ''' Closing without Skip_Close_Confirmation asks first. If save is not 1, every
    ''' Client_PV_Details row under this receipt number is deleted and T_Total_Cheques is added back to the
    ''' client's balance. For example, a cheque total of 50 raises the balance by 50. Each cheque paid
    ''' from a bank account is given back to it. Answering No cancels the close.
    ''' </summary>
    Private Sub Frm_Account_Client_Payment_Voucher_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Skip_Close_Confirmation <> 1 Then
            If MessageBox.Show("Are you Sure you want to Close?", "Close Confirmaiton", MessageBoxButtons.YesNo) = DialogResult.Yes Then


                If save <> 1 Then


                    If T_Total_Cheques.Text = "" Then
                        T_Total_Cheques.Text = "0"
                    End If
                    ' Each cheque give-back runs with no transaction, so every statement commits
                    ' on its own. The loop ends at Rows.Count - 2 to skip the placeholder row.
                    con.Open()
                    For r As Integer = 0 To DG_PMT.Rows.Count - 2
                        If DG_PMT.Item(5, r).Value.ToString = "CHEQUE" Then Give_Back_Bank_Cheque(DG_PMT.Item(4, r).Value, Nothing)
                    Next
                    con.Close()
                    sql = "Delete Client_PV_Details where Receipt_Number = @Receipt_Number "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Receipt_Number", T_Receipt_Number.Text)

                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    ' Rounding to 2 decimals matches the rounding applied when the cheque rows
                    ' lowered the balance.
                    sql = "Update Clients set account_balance =  round(account_balance +@Total,2) where id= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Total", CDbl(T_Total_Cheques.Text))
                    cmd.Parameters.AddWithValue("@ID", T_S_ID.Text.ToString())

                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()


                End If

            Else
                e.Cancel = True
            End If
        End If
    End Sub

End Class
