' Lists client receipt vouchers or supplier payment vouchers over a date range and lets the user
' cancel one, reversing its ledger effects inside one SQL transaction. B_Search_Click fills DG
' from the table chosen by the radio buttons. A click in grid column 0 asks for confirmation,
' calls Revoke_C_RV or Revoke_EX_PV on the selected row, then re-runs the search. Both revoke
' methods share the form-level connection, transaction, command fields and Transaction_Failed
' flag, so the Load handler must build the connection first. Balances are read, recomputed in
' code, written back, and logged as before/after rows in statement tables.
Imports System.Data.SqlClient

Public Class Frm_Operations_Adjustment_RV_PV
    ''' <summary>
    ''' Each statement builds a fresh command that is stored in these fields. con is created only in
    ''' the Load handler, so the search and revoke methods depend on Load having run.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' When set to "Report" before the form loads, the grid becomes view-only: column 0, whose
    ''' clicks trigger cancellation, is hidden and the grid is disabled.
    ''' </summary>
    Public Receiver As String
    Dim Entry_Date As String
    Dim Type As String
    Dim Source As String
    Dim Invoice_txt_G As String
    Dim Card_Rate As String
    ''' <summary>
    ''' Balance_Before and Balance_After hold the client or supplier balance read and written by the
    ''' revoke methods. They are kept as text and converted with CDbl for arithmetic.
    ''' </summary>
    Public Balance_After As String
    Public Total_Visa As String
    Public Invoice_txt As String
    Public Mobile As String
    Public Address As String
    Public Balance_Before As String
    Public Converted_Amount As String
    Public A_Balance_Before As String
    Public A_Balance_After As String
    Dim A_ID As String
    Dim Total_Amount As String
    Dim Total_Balance As String
    Dim Total_Debit As String
    Dim Total_Credit As String
    Dim Safe_Cash_Before As String
    Dim Cashier_Cash_Before As String
    Dim Safe_Cheques_Before As String
    Dim Cashier_Cheques_Before As String
    Dim Client_Name As String
    Dim Total_Cash As String
    Dim Total_Cheques As String
    Dim Safe_Cash_After As String
    Dim Cashier_Cash_After As String
    Dim Safe_Cheques_After As String
    Dim Cashier_Cheques_After As String
    Dim Warehouse As String
    Dim Payment_Type As String
    Dim Receipt_Number As String
    Dim ID As String
    Dim C_ID As String
    Dim S_ID As String
    Dim WH_ID As String
    Dim WH_Account_USD_Before As String
    Dim WH_Account_Sec_Before As String
    Dim WH_Account_Cheques_Before As String
    Dim WH_Account_USD_After As String
    Dim WH_Account_Sec_After As String
    Dim WH_Account_Cheques_After As String
    ''' <summary>
    ''' Shared by both revoke methods. It is assigned only when a revoke call finds the connection
    ''' closed and opens it.
    ''' </summary>
    Dim transaction As SqlTransaction = Nothing
    ''' <summary>
    ''' "0" means the current revoke has not failed and "1" means it failed. It is reset after the
    ''' connection opens and read after the Try block to decide whether to show the success message.
    ''' </summary>
    Dim Transaction_Failed As String = "0"

    Private Sub Button1_Click(sender As Object, e As EventArgs)
        Me.Close()

    End Sub
    ''' <summary>
    ''' Applies language and layout, builds the connection from the Connectionstring app setting,
    ''' and fills the warehouse combo. The combo's text later stamps the Warehouse column of
    ''' statement and funds rows written by both revoke methods.
    ''' </summary>
    Private Sub Frm_Operations_Adjustment_RV_PV_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        con.ConnectionString = System.Configuration.ConfigurationSettings.AppSettings.Get("Connectionstring")


        If Receiver = "Report" Then
            Me.Text = "Transaction Details"
            DG.Columns(0).Visible = False
            DG.Enabled = False
        End If

        ' AppSettings.Get returns Nothing for a missing key, so the Default Warehouse setting must
        ' exist or ToString throws here.
        CB_Warehouse.Text = System.Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        ' The combo is shown only when the Inventory Warehouses setting is exactly the string
        ' "True". It is filled below either way.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then

            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True

        Else

            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access-right codes 1, 2 and 4 may change the warehouse. Any other code keeps the
        ' default.
        If Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Or Frm_Login.T_Access_Right.Text = "4" Then
            CB_Warehouse.Enabled = True

        Else
            CB_Warehouse.Enabled = False
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "


        cmd = New SqlCommand(sql, con)

        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()

        ' With an empty Setup_warehouses table, Rows(0) throws before the first Add, and the empty
        ' Catch leaves the combo with no items. With rows present, the loop adds rows 0 through
        ' Count-1 in name order.
        Try
            Dim i As Short = 0
            Do
                CB_Warehouse.Items.Add(dt.Rows(i).ItemArray(0).ToString)

                i += 1
            Loop Until i = dt.Rows.Count
        Catch
        End Try

    End Sub

    Private Sub B_Load_Details_Click(sender As Object, e As EventArgs)


    End Sub

    Private Sub RB_C_RV_CheckedChanged(sender As Object, e As EventArgs) Handles RB_C_RV.CheckedChanged

    End Sub

    ''' <summary>
    ''' Only clicks in column 0 act; a click in any other column returns at once. DefaultButton2
    ''' makes No the default, so pressing Enter does not cancel.
    ''' </summary>
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick
        If e.ColumnIndex <> 0 Then Exit Sub

        Dim Confirm = LocalizedMsgBox("Are you sure you want to Delete the selected transaction ?", Microsoft.VisualBasic.MsgBoxStyle.YesNo + Microsoft.VisualBasic.MsgBoxStyle.Critical + Microsoft.VisualBasic.MsgBoxStyle.DefaultButton2, "Confirm Delete !")
        If Confirm = MsgBoxResult.Yes Then

            ' The checked radio button must still match the one used for the last search, because
            ' the two revoke methods read different column layouts from the grid.
            If RB_C_RV.Checked = True Then
                Revoke_C_RV()
                ' Searching again refreshes the grid, and the cancelled row drops out because the
                ' search keeps only rows whose cancel_Flag is null. It also runs after a failed
                ' revoke.
                B_Search_Click(Nothing, Nothing)
            ElseIf RB_Ex_PV.Checked = True Then
                Revoke_EX_PV()
                B_Search_Click(Nothing, Nothing)
            End If

        End If

    End Sub

    ''' <summary>
    ''' Cancels the selected client receipt. It flags the receipt and adds its amount back to the
    ''' client balance. When the Funds setting is on, it also takes the money back out of the fund
    ''' it went into and reverses any card account entry. For cash receipts it removes the USD and
    ''' secondary amounts from the warehouse account. Each write joins the same transaction, so a
    ''' failure at any step rolls all of them back.
    ''' </summary>
    Sub Revoke_C_RV()
        ' Grid indexes are one past the SELECT order in B_Search_Click because column 0 is the
        ' cancel column. Index 1 is p.ID, 2 Name, 4 Total_Amount, 5 Type, 6 C_ID and 7
        ' Receipt_Number. With several rows selected, only SelectedRows(0) is used.
        ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()

        Client_Name = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
        Total_Amount = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
        Payment_Type = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString
        ' CInt makes a non-integer client id fail here, before the Try and before any connection
        ' opens. The result is then stored back as text.
        C_ID = CInt(DG.Item(6, DG.SelectedRows(0).Index).Value.ToString)
        Receipt_Number = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString
        ' Read by column name rather than index. An empty value falls back to the Default
        ' Warehouse setting in the cash step.
        Warehouse = DG.Item("Warehouse", DG.SelectedRows(0).Index).Value.ToString
        ' Entry_Date holds Now as text in the current culture's format and stamps the Funds,
        ' Fund_Statement, Bank_History and warehouse statement rows. The client statement and the
        ' Clients update call Now again instead.
        Entry_Date = Now()
        Try

            ' The transaction begins only together with opening the connection. Both revoke
            ' methods close the connection in Finally, so a call normally starts with it closed.
            If con.State = ConnectionState.Closed Then
                con.Open()
                transaction = con.BeginTransaction

            End If
            Transaction_Failed = "0"

            ' Setting Cancel_Flag removes the receipt from later searches, which keep only rows
            ' where the flag is null.
            sql = "Update Payment_Details set Cancel_Flag='1' where ID =@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", ID)

            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            ' The balance is read through the hidden grid DG_Drop: binding the DataTable and
            ' reading cell (0,0) gives the first column of the first row. A client id with no row
            ' therefore throws, and everything rolls back.
            sql = "Select account_balance from clients where id='" & C_ID & "'"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim d As New DataTable
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(d)
            DG_Drop.DataSource = d
            Balance_Before = DG_Drop.Item(0, 0).Value.ToString


            ' The receipt's amount is added back to the client: a balance of 500 with a 120
            ' receipt becomes 620. The sum is stored as text.
            Balance_After = CDbl(Balance_Before) + CDbl(Total_Amount)
            ' Logged as a Debit equal to the receipt amount, with Reference 'Return RV' and
            ' Priority 3. R_ID carries the receipt number, and Warehouse comes from the combo
            ' rather than from the receipt row.
            sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,N'" & Now() & "',N'" & Total_Amount & "','0','" & Balance_Before & "','" & Balance_After & "','Return RV',N'" & C_ID & "',@Receipt_Number,'3')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' Also moves Last_Transaction_Date to now, so the cancellation counts as the client's
            ' latest transaction.
            sql = "Update Clients set Last_Transaction_Date='" & Now() & "', account_balance = '" & Balance_After & "'  where id= '" & C_ID & "'"
            cmd = New SqlCommand(sql, con)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            ' Routes the whole amount to cash, cheques or card by the stored type. These totals
            ' decide which of the fund and card steps below run, since each step runs only when
            ' its total is not the text "0".
            If Payment_Type = "CHEQUES" Then
                Total_Cash = "0"
                Total_Cheques = Total_Amount
                Total_Visa = "0"
            ElseIf Payment_Type = "CASH" Then
                Total_Cash = Total_Amount
                Total_Cheques = "0"
                Total_Visa = "0"
            ElseIf Payment_Type = "CREDIT CARD" Then
                Total_Cash = "0"
                Total_Cheques = "0"
                Total_Visa = Total_Amount
            End If

            ' Both the fund reversal and the card reversal sit inside this setting check. With
            ' Funds off, only the receipt flag, the client balance and statement, and (for cash)
            ' the warehouse account change.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Funds") = "True" Then

                ' Finds the fund the original receipt went into by matching its 'Client RV'
                ' Fund_Statement row on the receipt number held in Notes. With several matches,
                ' the first row returned is used.
                sql = "SELECT    Source
        FROM         Fund_Statement
        WHERE   Action = 'Client RV'  and notes= @Receipt_Number "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                adp = New SqlDataAdapter(cmd)
                Dim dttv As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dttv)
                ' Without a matching fund row, the fund reversal is skipped, but the card step
                ' after it still runs.
                If dttv.Rows.Count = 0 Then

                Else
                    Source = dttv.Rows(0).ItemArray(0)


                    ' Funds is a running history whose newest row by ID holds the current totals.
                    ' Of the up to five rows read, only the first (newest) is used, and an empty
                    ' Funds table throws here.
                    sql = "Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc"
                    cmd = New SqlCommand(sql, con)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    cmd.Transaction = transaction
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    DG_Drop.DataSource = dt
                    Safe_Cash_Before = DG_Drop.Item(0, 0).Value.ToString
                    Cashier_Cash_Before = DG_Drop.Item(1, 0).Value.ToString
                    Safe_Cheques_Before = DG_Drop.Item(2, 0).Value.ToString
                    Cashier_Cheques_Before = DG_Drop.Item(3, 0).Value.ToString


                    ' Any Source other than "Safe" is treated as the cashier. Example: Source
                    ' Safe, Safe_Cash_Before 500 and a 120 cash receipt give Safe_Cash_After 380,
                    ' with the cashier totals copied unchanged. For a card receipt both totals are
                    ' "0", so all four values stay the same.
                    If Source = "Safe" Then
                        Safe_Cash_After = CDbl(Safe_Cash_Before) - CDbl(Total_Cash)
                        Cashier_Cash_After = Cashier_Cash_Before

                        Safe_Cheques_After = CDbl(Safe_Cheques_Before) - CDbl(Total_Cheques)
                        Cashier_Cheques_After = Cashier_Cheques_Before
                    Else
                        Safe_Cash_After = Safe_Cash_Before
                        Cashier_Cash_After = CDbl(Cashier_Cash_Before) - CDbl(Total_Cash)

                        Safe_Cheques_After = Safe_Cheques_Before
                        Cashier_Cheques_After = CDbl(Cashier_Cheques_Before) - CDbl(Total_Cheques)
                    End If


                    ' Appends a new Funds row rather than updating the old one, so this row
                    ' becomes the current totals read by the next fund change.
                    sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,'" & Safe_Cash_After & "','" & Cashier_Cash_After & "','" & Safe_Cheques_After & "','" & Cashier_Cheques_After & "','" & Entry_Date & "',@User)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)

                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()


                    ' Adds one Fund_Statement row for each non-zero kind, entered as a Credit with
                    ' action 'Cancel RV' against the fund that was reduced, with that fund's
                    ' before and after totals.
                    If Total_Cash <> "0" Then
                        If Source = "Safe" Then
                            sql = " Insert Into Fund_Statement (Warehouse, Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','0','" & Total_Cash & "','" & Safe_Cash_Before & "','" & Safe_Cash_After & "','Safe','Cancel RV',N'CASH',@Receipt_Number,'3')"
                        Else
                            sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','0','" & Total_Cash & "','" & Cashier_Cash_Before & "','" & Cashier_Cash_After & "','Cashier','Cancel RV',N'CASH',@Receipt_Number,'3')"
                        End If


                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@Name", Client_Name)
                        cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                    End If
                    If Total_Cheques <> "0" Then
                        If Source = "Safe" Then
                            sql = " Insert Into Fund_Statement (Warehouse,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','0','" & Total_Cheques & "','" & Safe_Cheques_Before & "','" & Safe_Cheques_After & "','Safe','Cancel RV',N'CHEQUES',@Receipt_Number,'3')"

                        Else
                            sql = " Insert Into Fund_Statement (Warehouse,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','0','" & Total_Cheques & "','" & Cashier_Cheques_Before & "','" & Cashier_Cheques_After & "','Cashier','Cancel RV',N'CHEQUES',@Receipt_Number,'3')"

                        End If

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@Name", Client_Name)
                        cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                    End If
                End If

                ' Reverses the card side: it finds the ledger account of the receipt's card type,
                ' works out the net amount for that account and subtracts it from the account's
                ' balance.
                If Total_Visa <> "0" Then

                    ' The receipt's own card type; a receipt saved without one takes the first card type.
                    sql = "select ID,Rate,A_ID from Setup_Cards_Type where delete_flag='0' and (ID=@Card_ID or @Card_ID is null) order by id asc "
                    cmd = New SqlCommand(sql, con)
                    ' The cell's raw value is passed, so a DBNull arrives as SQL NULL and
                    ' satisfies the @Card_ID is null test.
                    cmd.Parameters.AddWithValue("@Card_ID", Me.DG.Item("Credit_Card_Id", DG.SelectedRows(0).Index).Value)
                    adp = New SqlDataAdapter(cmd)
                    Dim dtt As New DataTable
                    cmd.Transaction = transaction
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dtt)
                    DG_TEMP.DataSource = dtt
                    ' These locals shadow the public A_Balance fields for the rest of this branch,
                    ' so the fields are not written here.
                    Dim A_Balance_Before As String
                    Dim A_Balance_After As String
                    Try
                        ' Column 2 of the card row is its account ID. With no card row, the
                        ' message is shown and execution continues to the next steps instead of
                        ' stopping.
                        A_ID = DG_TEMP.Item(2, 0).Value.ToString
                    Catch
                        LocalizedMsgBox("Credit Card is not configured")
                    End Try

                    ' Uses the net amount saved on the receipt when there is one. A DBNull cell
                    ' becomes "" through ToString, which triggers the fallback below.
                    Dim Card_Amount = Me.DG.Item("Amount_After_Card_Rate", DG.SelectedRows(0).Index).Value.ToString
                    If Card_Amount = "" Then
                        ' The fallback deducts the card type's Rate as a percentage of the USD
                        ' amount: Amount_USD 200 with Rate 3 gives 200 - 200 × 0.01 × 3 = 194. The
                        ' arithmetic converts the string operands to Double.
                        Card_Amount = Me.DG.Item("Amount_USD", DG.SelectedRows(0).Index).Value.ToString - Me.DG.Item("Amount_USD", DG.SelectedRows(0).Index).Value.ToString * 0.01 * DG_TEMP.Item(1, 0).Value.ToString
                    End If

                    sql = " Select Balance from Setup_accounts where id ='" & A_ID & "' "
                    cmd = New SqlCommand(sql, con)
                    adp = New SqlDataAdapter(cmd)
                    Dim dtc As New DataTable
                    cmd.Transaction = transaction
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dtc)
                    DG_TEMP.DataSource = dtc
                    A_Balance_Before = DG_TEMP.Item(0, 0).Value.ToString

                    ' Subtracts the card amount from the account balance, for example 1000 - 194 =
                    ' 806, and stores the result as text.
                    A_Balance_After = CDbl(A_Balance_Before) - CDbl(Card_Amount)
                    sql = "Update Setup_Accounts set balance= '" & A_Balance_After & "' where id= '" & A_ID & "'"
                    cmd = New SqlCommand(sql, con)

                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                    ' Logs the reduction as a Credit of the card amount with Reference 'Cancel
                    ' RV'. The client id is written into the S_ID column.
                    sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) values (@Warehouse,N'" & Entry_Date & "','0','" & Card_Amount & "','" & A_Balance_Before & "','" & A_Balance_After & "','Cancel RV','" & C_ID & "',@Receipt_Number,'" & A_ID & "','')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If

            End If

            ' Only cash receipts touch the warehouse account, and this step runs whether or not
            ' Funds is on. The warehouse is the one saved on the receipt row, not the combo
            ' selection.
            If Payment_Type = "CASH" Then
                If Warehouse = "" Then
                    Warehouse = System.Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

                End If
                sql = "Select ID, Account,Account_Cheques,Account_Secondary
                from Setup_Warehouses
                where Warehouse=@WarehouseName and delete_Flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@WarehouseName", Warehouse)
                adp = New SqlDataAdapter(cmd)
                Dim dtu As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtu)
                ' Column order follows the SELECT: ID, Account, Account_Cheques,
                ' Account_Secondary. If no undeleted warehouse matches, Rows(0) throws and the
                ' whole cancellation rolls back.
                WH_ID = dtu.Rows(0).ItemArray(0)
                WH_Account_USD_Before = dtu.Rows(0).ItemArray(1)
                WH_Account_Cheques_Before = dtu.Rows(0).ItemArray(2)
                WH_Account_Sec_Before = dtu.Rows(0).ItemArray(3)

                Dim Usd_Amount = Me.DG.Item("Amount_USD", DG.SelectedRows(0).Index).Value.ToString
                Dim Lbp_Amount = Me.DG.Item("Amount_LBP", DG.SelectedRows(0).Index).Value.ToString
                ' The USD and secondary parts are reversed separately, using the hidden Amount_USD
                ' and Amount_LBP cells: Account 900 and Amount_USD 120 give 780. The cheque
                ' account is written back unchanged.
                WH_Account_USD_After = CDbl(WH_Account_USD_Before) - CDbl(Usd_Amount)
                WH_Account_Sec_After = CDbl(WH_Account_Sec_Before) - CDbl(Lbp_Amount)
                WH_Account_Cheques_After = WH_Account_Cheques_Before

                sql = "Update Setup_Warehouses set Account='" & WH_Account_USD_After & "', 
                    Account_Cheques='" & WH_Account_Cheques_After & "', 
                    Account_Secondary='" & WH_Account_Sec_After & "'
                    where Id='" & WH_ID & "' "
                cmd = New SqlCommand(sql, con)

                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()


                'Insert Into Warehouse Statement

                If Not Usd_Amount = 0 Then
                    ' A statement row is added only for a non-zero part, as a Credit with action
                    ' 'Cancel Client RV'. Account MONEY marks the USD part and MONEY SECONDARY the
                    ' secondary part.
                    sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@User,N'',N'" & WH_ID & "',@Name,N'" & Entry_Date & "','0','" & Usd_Amount & "','" & WH_Account_USD_Before & "','" & WH_Account_USD_After & "','Cashier','Cancel Client RV',N'MONEY',@Receipt_Number,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text)
                    cmd.Parameters.AddWithValue("@Name", Client_Name)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                If Not Lbp_Amount = 0 Then
                    sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@User,N'',N'" & WH_ID & "',@Name,N'" & Entry_Date & "','0','" & Lbp_Amount & "','" & WH_Account_Sec_Before & "','" & WH_Account_Sec_After & "','Cashier','Cancel Client RV',N'MONEY SECONDARY',@Receipt_Number,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text)
                    cmd.Parameters.AddWithValue("@Name", Client_Name)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
            End If

            ' Reached only after every step above succeeds; any exception before it goes to Catch.
            transaction.Commit()
        Catch ex As Exception
            ' Rollback undoes the flag, the balances and every inserted row together. The
            ' connection is closed here and checked again in Finally.
            If Not transaction Is Nothing Then
                transaction.Rollback()

            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            ' Marking failure suppresses the success message after the Try.
            Transaction_Failed = "1"
            LocalizedMsgBox("Operation Failed.")


        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


        End Try
        If Transaction_Failed = "0" Then
            LocalizedMsgBox("Adjusted Successfully")
        End If
    End Sub

    ''' <summary>
    ''' Cancels the selected supplier payment, mirroring Revoke_C_RV in the opposite direction. The
    ''' amount is added to the supplier balance as a Credit, and fund and warehouse totals get the
    ''' money back instead of losing it. There is no card step in this method.
    ''' </summary>
    Sub Revoke_EX_PV()

        ' Declared locally, so this ID, and Total_Amount below, shadow the form fields of the same
        ' names.
        Dim ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()

        Client_Name = DG.Item(2, DG.SelectedRows(0).Index).Value.ToString()
        Dim Total_Amount As String
        ' Combines the two currency columns into one total. With main amount 50, secondary 300 and
        ' rate 10, Multiply mode gives 50 + 300 × 10 = 3050, and any other mode gives 300 / 10 +
        ' 50 = 80. The arithmetic turns the cell strings into Double first, so + adds rather than
        ' concatenates.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Total_Amount = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString + DG.Item(4, DG.SelectedRows(0).Index).Value.ToString() * Frm_Main.LBP_RATE_SELL

        Else
            Total_Amount = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString() / Frm_Main.LBP_RATE_SELL + DG.Item(5, DG.SelectedRows(0).Index).Value.ToString

        End If
        Payment_Type = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString
        ' Grid indexes follow the supplier search: 4 and 5 are the two labelled amount columns, 6
        ' Payment_Type, 7 S_ID and 8 Receipt_Number.
        S_ID = CInt(DG.Item(7, DG.SelectedRows(0).Index).Value.ToString)
        Receipt_Number = DG.Item(8, DG.SelectedRows(0).Index).Value.ToString
        Warehouse = DG.Item("Warehouse", DG.SelectedRows(0).Index).Value.ToString

        Entry_Date = Now()

        Try

            If con.State = ConnectionState.Closed Then
                con.Open()
                transaction = con.BeginTransaction

            End If
            Transaction_Failed = "0"

            ' As with receipts, the flag is what hides the payment from later searches.
            sql = "Update Supplier_Payment_Details Set Cancel_Flag='1' where ID =@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", ID)

            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            sql = "Select account_balance from Suppliers where id='" & S_ID & "'"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim d As New DataTable
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(d)
            DG_Drop.DataSource = d
            Balance_Before = DG_Drop.Item(0, 0).Value.ToString
            ' Adds the combined total to the supplier balance: 1000 with a total of 80 becomes
            ' 1080.
            Balance_After = CDbl(Balance_Before) + CDbl(Total_Amount)
            ' The amount goes in the Credit column with Reference 'Return PV', the opposite side
            ' from the client reversal's Debit.
            sql = " Insert Into Supplier_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,Priority) values (@Warehouse,N'" & Now() & "','0',N'" & Total_Amount & "','" & Balance_Before & "','" & Balance_After & "','Return PV',N'" & S_ID & "',@Receipt_Number,'3')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            sql = "Update Suppliers set account_balance = '" & Balance_After & "'  where id= '" & S_ID & "'"
            cmd = New SqlCommand(sql, con)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            ' Only the fund reversal depends on this setting; the cash warehouse step below runs
            ' either way.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Funds") = "True" Then

                ' Finds the fund the payment came out of through its 'Supplier Payment' statement
                ' row whose Notes hold the receipt number.
                sql = "SELECT    Source
        FROM         Fund_Statement
        WHERE   Action = 'Supplier Payment' and  notes= @Receipt_Number "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                adp = New SqlDataAdapter(cmd)
                Dim dttv As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dttv)
                If dttv.Rows.Count <> 0 Then
                Source = dttv.Rows(0).ItemArray(0)
                sql = "Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc"
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                DG_Drop.DataSource = dt
                Safe_Cash_Before = DG_Drop.Item(0, 0).Value.ToString
                Cashier_Cash_Before = DG_Drop.Item(1, 0).Value.ToString
                Safe_Cheques_Before = DG_Drop.Item(2, 0).Value.ToString
                Cashier_Cheques_Before = DG_Drop.Item(3, 0).Value.ToString
                ' Matches "CHEQUE" here, not "CHEQUES" as the client reversal does.
                If Payment_Type = "CHEQUE" Then
                    Total_Cash = "0"
                    Total_Cheques = Total_Amount
                ElseIf Payment_Type = "CASH" Then
                    Total_Cash = Total_Amount
                    Total_Cheques = "0"

                End If
                ' The paid-out money returns to the fund. With a Cashier source,
                ' Cashier_Cash_Before 300 and cash 80 give 380, and the other three totals are
                ' copied unchanged.
                If Source = "Safe" Then
                    Safe_Cash_After = CDbl(Safe_Cash_Before) + CDbl(Total_Cash)
                    Cashier_Cash_After = Cashier_Cash_Before

                    Safe_Cheques_After = CDbl(Safe_Cheques_Before) + CDbl(Total_Cheques)
                    Cashier_Cheques_After = Cashier_Cheques_Before
                Else
                    Safe_Cash_After = Safe_Cash_Before
                    Cashier_Cash_After = CDbl(Cashier_Cash_Before) + CDbl(Total_Cash)

                    Safe_Cheques_After = Safe_Cheques_Before
                    Cashier_Cheques_After = CDbl(Cashier_Cheques_Before) + CDbl(Total_Cheques)
                End If


                ' As in the client reversal, appending this row makes it the newest Funds totals.
                sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,'" & Safe_Cash_After & "','" & Cashier_Cash_After & "','" & Safe_Cheques_After & "','" & Cashier_Cheques_After & "','" & Entry_Date & "',@User)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)

                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()

                If Total_Cash <> "0" Then
                    If Source = "Safe" Then
                        ' Logged as a Debit with action 'Cancel PV', the opposite column from
                        ' 'Cancel RV'. The Name column takes the supplier name held in
                        ' Client_Name.
                        sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','" & Total_Cash & "','0','" & Safe_Cash_Before & "','" & Safe_Cash_After & "','Safe','Cancel PV',N'CASH',@Receipt_Number,'3')"
                    Else
                        sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','" & Total_Cash & "','0','" & Cashier_Cash_Before & "','" & Cashier_Cash_After & "','Cashier','Cancel PV',N'CASH',@Receipt_Number,'3')"
                    End If

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Name", Client_Name)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                If Total_Cheques <> "0" Then
                    If Source = "Safe" Then
                        sql = " Insert Into Fund_Statement (Warehouse,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','" & Total_Cheques & "','0','" & Safe_Cheques_Before & "','" & Safe_Cheques_After & "','Safe','Cancel PV',N'CHEQUES',@Receipt_Number,'3')"

                    Else
                        sql = " Insert Into Fund_Statement (Warehouse,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,N'" & Entry_Date & "','" & Total_Cheques & "','0','" & Cashier_Cheques_Before & "','" & Cashier_Cheques_After & "','Cashier','Cancel PV',N'CHEQUES',@Receipt_Number,'3')"

                    End If

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@Name", Client_Name)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                End If
            End If
            ' Cash payments return their USD and secondary amounts to the warehouse saved on the
            ' payment row. If that is empty, the Default Warehouse setting is used.
            If Payment_Type = "CASH" Then
                If Warehouse = "" Then
                    Warehouse = System.Configuration.ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

                End If
                sql = "Select ID, Account,Account_Cheques,Account_Secondary from Setup_Warehouses where Warehouse=@WarehouseName and delete_Flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@WarehouseName", Warehouse)
                adp = New SqlDataAdapter(cmd)
                Dim dtu As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dtu)
                WH_ID = dtu.Rows(0).ItemArray(0)
                WH_Account_USD_Before = dtu.Rows(0).ItemArray(1)
                WH_Account_Cheques_Before = dtu.Rows(0).ItemArray(2)
                WH_Account_Sec_Before = dtu.Rows(0).ItemArray(3)

                Dim Usd_Amount = Me.DG.Item("Amount_USD", DG.SelectedRows(0).Index).Value.ToString
                Dim Lbp_Amount = Me.DG.Item("Amount_LBP", DG.SelectedRows(0).Index).Value.ToString
                ' Added back here: Account 780 plus Amount_USD 120 gives 900. The cheque account
                ' is unchanged.
                WH_Account_USD_After = CDbl(WH_Account_USD_Before) + CDbl(Usd_Amount)
                WH_Account_Sec_After = CDbl(WH_Account_Sec_Before) + CDbl(Lbp_Amount)
                WH_Account_Cheques_After = WH_Account_Cheques_Before

                sql = "Update Setup_Warehouses set Account='" & WH_Account_USD_After & "', 
                    Account_Cheques='" & WH_Account_Cheques_After & "', 
                    Account_Secondary='" & WH_Account_Sec_After & "'
                    where Id='" & WH_ID & "' "
                cmd = New SqlCommand(sql, con)

                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
                'Insert Into Warehouse Statement

                If Not Usd_Amount = 0 Then
                    ' Each non-zero part gets a Debit row with action 'Cancel Supplier PV'.
                    sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@User,N'',N'" & WH_ID & "',@Name,N'" & Entry_Date & "','" & Usd_Amount & "','0','" & WH_Account_USD_Before & "','" & WH_Account_USD_After & "','Cashier','Cancel Supplier PV',N'MONEY',@Receipt_Number,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text)
                    cmd.Parameters.AddWithValue("@Name", Client_Name)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
                If Not Lbp_Amount = 0 Then
                    sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@User,N'',N'" & WH_ID & "',@Name,N'" & Entry_Date & "','" & Lbp_Amount & "','0','" & WH_Account_Sec_Before & "','" & WH_Account_Sec_After & "','Cashier','Cancel Supplier PV',N'MONEY SECONDARY',@Receipt_Number,'3')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text)
                    cmd.Parameters.AddWithValue("@Name", Client_Name)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()
                End If
            End If

            transaction.Commit()
        Catch ex As Exception


            If Not transaction Is Nothing Then
                transaction.Rollback()

            End If
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

            Transaction_Failed = "1"

            LocalizedMsgBox("Operation Failed.")



        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If


        End Try
        ' Shown only when the Catch block did not run.
        If Transaction_Failed = "0" Then

            LocalizedMsgBox("Adjusted Successfully")
        End If
    End Sub

    ''' <summary>
    ''' Reloads the grid for the checked voucher kind. It matches the name as a substring and keeps
    ''' only uncancelled rows dated within the picker range.
    ''' </summary>
    Private Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click
        If RB_C_RV.Checked = True Then
            ' The date bounds are the pickers' display text with times appended, so the comparison
            ' relies on SQL Server parsing that text. The column order here fixes the indexes
            ' Revoke_C_RV reads.
            sql = "Select p.ID,C.Name,p.O_Date, Total_Amount,Type,C_ID,Receipt_Number,
            Card_Type,Card_Number,Credit_Card_Id,Card_Rate,A_ID,Amount_After_Card_Rate,Amount_USD,Amount_LBP,P.Warehouse  from Payment_Details P, Clients C  where c.id=p.C_ID and c.Name like @Name  and cancel_Flag is null  and p.O_Date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM' order by p.id asc"
            cmd = New SqlCommand(sql, con)
            ' Wrapping the text in % makes the name match anywhere, so an empty box matches every
            ' client.
            cmd.Parameters.AddWithValue("@Name", "%" & T_Name.Text & "%")
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
            Finally
                con.Close()
            End Try
            ' Hides the ids, receipt number and card details that Revoke_C_RV still reads from the
            ' cells. Grid indexes count column 0, so 6 is C_ID and 13 is Amount_After_Card_Rate.
            DG.DataSource = dt
            DG.Columns(7).Visible = False
            DG.Columns(6).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns(9).Visible = False
            DG.Columns(10).Visible = False
            DG.Columns(11).Visible = False
            DG.Columns(12).Visible = False
            DG.Columns(13).Visible = False
            DG.Columns("Amount_USD").Visible = False
            DG.Columns("Amount_LBP").Visible = False
            DG.Columns("Warehouse").Visible = False

        ElseIf RB_Ex_PV.Checked = True Then
            ' The amount columns are selected twice. One copy uses the configured currency labels
            ' for display. The other keeps the original names, stays hidden, and is what
            ' Revoke_EX_PV uses for the warehouse account.
            sql = "Select p.ID,C.Name,p.Entry_Date, Amount_LBP as [" & Frm_Main.Secondary_Currency_Label & "], 
Amount_USD as [" & Frm_Main.Main_Currency_Label & "],Payment_Type,S_ID,Receipt_Number,Amount_USD,Amount_LBP,P.Warehouse  from Supplier_Payment_Details P, Suppliers C  where 1=1 and  c.id=p.S_ID and c.Name like @Name and cancel_Flag is null  and Entry_Date between '" & DTP_From.Text & " 00:00:00 AM' and '" & DTP_TO.Text & " 11:59:59 PM' order by p.id asc"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", "%" & T_Name.Text & "%")
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
            Finally
                con.Close()
            End Try
            DG.DataSource = dt
            DG.Columns(7).Visible = False
            DG.Columns(8).Visible = False
            DG.Columns("Amount_USD").Visible = False
            DG.Columns("Amount_LBP").Visible = False
            DG.Columns(8).Visible = False
            ' A secondary label of "-" hides the secondary amount column, grid index 4.
            If Frm_Main.Secondary_Currency_Label = "-" Then
                DG.Columns(4).Visible = False
            End If

        End If


    End Sub

    Private Sub B_Close1_Click(sender As Object, e As EventArgs) Handles B_Close1.Click
        Me.Close()

    End Sub
End Class
