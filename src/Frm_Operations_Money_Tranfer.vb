' Records money transfers in two directions: a send half, where the customer pays in cash or on
' account, and a receive half, where the customer is paid out. Choosing a type and an account
' resolves each to an ID and a currency. Editing an amount runs Check_S_Amount or Check_R_Amount,
' which price it from Money_Transfer_Configuration, either as a flat rate or by threshold bands,
' and fill the rate and total boxes. The save handlers validate and then write rows in sequence:
' the transfer, a receipt, the client statement, the service account balance and statement, and
' optionally Funds. All queries share one connection and one command field, and each opens and
' closes the connection around a single statement.
Imports System.Data.SqlClient
Imports System.Configuration

''' <summary>
''' Send-side fields carry an _S suffix or none (T_ID, C_ID), and receive-side ones carry _R. Both
''' halves share sql, con, cmd, adp, Paid_Amount and Receipt_Number, so a save on one side
''' overwrites the other side's scratch values.
''' </summary>
Public Class Frm_Operations_Money_Tranfer
    ''' <summary>
    ''' sql holds the text of the query being built, and every method reassigns it before creating
    ''' cmd. Entry_Date is set from Now at the start of each save and converted to text by the
    ''' current culture. It then dates most rows written in that save.
    ''' </summary>
    Dim Entry_Date, Threshold_Entry_Date, sql As String
    ''' <summary>
    ''' con is created in the Load handler. Every query opens it just before executing and closes it
    ''' right after, so it must be closed whenever a new query starts, and no query method can run
    ''' before Load.
    ''' </summary>
    Dim con As SqlConnection
    ''' <summary>
    ''' cmd is the command most recently built. Add_Parameter always adds to it, so each method
    ''' assigns a new SqlCommand before adding parameters, keeping parameter names from piling up
    ''' across queries.
    ''' </summary>
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' T_ID and A_ID_S hold the send-side type and account IDs, and T_ID_R and A_ID_R hold the
    ''' receive-side ones; an empty string means no row was found and is treated as not selected.
    ''' Comission_S is filled by Check_S_Amount and written by Save_Money_Sent. Payment_Type is set
    ''' by the two send buttons before saving.
    ''' </summary>
    Dim T_ID, T_ID_R, A_ID_R, A_ID_S, Comission_S, Comission_R, Currency, Payment_Type As String
    ''' <summary>
    ''' Initiate gates Check_S_Amount and Check_R_Amount, which do nothing unless it is 1. It stays
    ''' 0 until Load has loaded the default clients, and it drops to 0 while the Clear methods empty
    ''' the boxes, so the change events fired by clearing neither recalculate nor show messages.
    ''' </summary>
    Dim Initiate As Integer = 0
    ''' <summary>
    ''' These fields are public, so code outside this form can assign the client for each side.
    ''' Retrieve_Default_Client and Retrieve_Default_Client_R reset them to the configured Money
    ''' Transfer Client ID.
    ''' </summary>
    Public C_ID, C_ID_R As String
    ''' <summary>
    ''' Paid_Amount is the transfer amount in the base currency chosen by Currency Control, kept as
    ''' text and converted on use. The receive save prefixes it with a minus sign, strips that sign,
    ''' and finally negates it before Add_To_Funds reads it.
    ''' </summary>
    Dim Paid_Amount, MT_ID, Operation_Day, Operation_Day_Order_ID, Shift_ID, Receipt_Number, Client_Name As String
    ''' <summary>
    ''' Snapshot of the newest Funds row, read and rewritten only by Add_To_Funds.
    ''' </summary>
    Dim Safe_Cash_Before, Cashier_Cash_Before, Safe_Cheques_Before, Cashier_Cheques_Before As String
    Dim Safe_Cash_After, Cashier_Cash_After, Safe_Cheques_After, Cashier_Cheques_After As String


    ''' <summary>
    ''' Any edit to the send LBP amount reprices the entry.
    ''' </summary>
    Private Sub T_S_LBP_TextChanged(sender As Object, e As EventArgs) Handles T_S_LBP.TextChanged
        Check_S_Amount()
    End Sub

    ''' <summary>
    ''' Resolves the chosen type name to its ID. A name with no row makes Rows(0) throw, which is
    ''' caught and leaves T_ID empty so saving is refused. The rate is not recalculated here:
    ''' T_S_Rate keeps its old value until an amount, multiplier or fee change runs Check_S_Amount.
    ''' </summary>
    Private Sub CB_S_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_S_Type.SelectedIndexChanged
        Try
            sql = "Select Id from Setup_Money_Transfer_Type where type=@Type"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Type", CB_S_Type.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Type_reader As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Type_reader)
            con.Close()
            T_ID = Type_reader.Rows(0).Item(0).ToString

        Catch ex As Exception
            T_ID = ""

        End Try
        ' Runs whether or not the lookup succeeded, so the currency box follows the latest type
        ' choice.
        Retrieve_Currency()
    End Sub
    ''' <summary>
    ''' Fills the send currency from the SEND configuration of the selected type and account. It
    ''' acts only when both IDs are set, so it is called from both selection handlers and takes
    ''' effect on whichever is chosen second. If either ID is empty, the box keeps its current text.
    ''' </summary>
    Sub Retrieve_Currency()
        Try
            If T_ID <> "" And A_ID_S <> "" Then
                sql = "Select Currency from Money_Transfer_Configuration where T_ID=@T_ID and A_ID=@A_ID and Section ='SEND' and delete_Flag='0'"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@T_ID", T_ID)
                Add_Parameter("@A_ID", A_ID_S)
                adp = New SqlDataAdapter(cmd)
                Dim Type_reader As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Type_reader)
                con.Close()
                ' When several configuration rows match, the first row returned supplies the
                ' currency.
                T_S_Currency.Text = Type_reader.Rows(0).Item(0).ToString
            End If

        Catch ex As Exception
            ' With no configuration row, Rows(0) throws and the currency is blanked rather than
            ' left over from an earlier choice.
            T_S_Currency.Text = ""

        End Try
    End Sub
    ''' <summary>
    ''' Receive-side twin of Retrieve_Currency: it reads the RECEIVE section with T_ID_R and A_ID_R
    ''' into T_R_Currency, under the same both-IDs rule.
    ''' </summary>
    Sub Retrieve_Currency_R()
        Try
            If T_ID_R <> "" And A_ID_R <> "" Then
                sql = "Select Currency from Money_Transfer_Configuration where T_ID=@T_ID and A_ID=@A_ID and Section ='RECEIVE' and delete_Flag='0'"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@T_ID", T_ID_R)
                Add_Parameter("@A_ID", A_ID_R)
                adp = New SqlDataAdapter(cmd)
                Dim Type_reader As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Type_reader)
                con.Close()
                T_R_Currency.Text = Type_reader.Rows(0).Item(0).ToString
            End If

        Catch ex As Exception
            T_R_Currency.Text = ""

        End Try
    End Sub
    ''' <summary>
    ''' Toggling fee inclusion switches the total between the converted amount and that amount less
    ''' the rate.
    ''' </summary>
    Private Sub CB_S_Include_Fees_CheckedChanged(sender As Object, e As EventArgs) Handles CB_S_Include_Fees.CheckedChanged
        Check_S_Amount()

    End Sub

    ''' <summary>
    ''' A blank multiplier is skipped here, because Check_S_Amount would otherwise show its
    ''' mandatory message while the user retypes the value.
    ''' </summary>
    Private Sub T_S_Multiplier_TextChanged(sender As Object, e As EventArgs) Handles T_S_Multiplier.TextChanged
        If T_S_Multiplier.Text <> "" Then
            Check_S_Amount()
        End If
    End Sub

    ''' <summary>
    ''' Resolves the account name to its ID among non-deleted accounts flagged for money transfer.
    ''' No match leaves A_ID_S empty, which blocks pricing and saving.
    ''' </summary>
    Private Sub CB_S_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_S_Account.SelectedIndexChanged
        Try
            sql = "Select Id from   Setup_Accounts_Services 
            where Delete_Flag='0' and Money_Transfer ='1'and  Account=@Account"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Account", CB_S_Account.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Account_Dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Account_Dt)
            con.Close()
            A_ID_S = Account_Dt.Rows(0).Item(0).ToString
        Catch ex As Exception
            A_ID_S = ""

        End Try
        Retrieve_Currency()

    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Each payment button fixes Payment_Type before saving, because Save_Money_Sent branches on it
    ''' for validation, money flow and funds.
    ''' </summary>
    Private Sub B_S_Cash_Click(sender As Object, e As EventArgs) Handles B_S_Cash.Click
        Payment_Type = "CASH"
        Save_Money_Sent()


    End Sub

    Private Sub B_S_On_Account_Click(sender As Object, e As EventArgs) Handles B_S_On_Account.Click

        Payment_Type = "ON ACCOUNT"
        Save_Money_Sent()
    End Sub
    ''' <summary>
    ''' Validates the send form, then writes the Money_Transfers row, the cash receipt or the
    ''' on-account client entries, the service account balance and statement, and for cash the
    ''' funds. Each check shows one message and stops, so only the first failing rule is reported.
    ''' </summary>
    Sub Save_Money_Sent()

        ' On-account sends need a chosen client. Keeping the configured default client, which
        ' Clear_Money_Sent restores, is refused.
        If Payment_Type = "ON ACCOUNT" And C_ID = ConfigurationManager.AppSettings.Get("Money Transfer Client ID") Then
            MsgBox("Client Selection is mandatory for On Account Transfers")
        ElseIf A_ID_S = "" Then
            MsgBox("Account Selection is mandatory")
        ElseIf T_ID = "" Then
            MsgBox("Type Selection is mandatory")
        ElseIf T_S_USD.Text = "" And T_S_LBP.Text = "" Then
            MsgBox("Amount is mandatory")
        ElseIf T_S_Rate.Text = "" Then
            ' The rate is filled only by Check_S_Amount, and it is cleared when no threshold band
            ' matches. An empty rate therefore means there is no pricing for the current type and
            ' amount.
            MsgBox("Re-Select your Transfer Type and Amount")
        Else

            ' This single Now value dates the transfer, the cash receipt, the cash client
            ' statement and the funds rows of this save.
            Entry_Date = Now
            ' Blank boxes are written back as "1" or "0" so the inserts store numbers and the
            ' implicit text-to-number arithmetic below can convert them.
            If T_S_Multiplier.Text = "" Then
                T_S_Multiplier.Text = "1"
            End If
            If T_S_USD.Text = "" Then
                T_S_USD.Text = "0"
            End If
            If T_S_LBP.Text = "" Then
                T_S_LBP.Text = "0"
            End If
            'save Transaction

            sql = "Insert into Money_Transfers 
            (Warehouse,Entry_Date, Tranfer_Type, A_ID, T_ID, C_ID,
            Multiplier, Currency, Include_Fees, USD, LBP, 
            Rate, AMT_Sent,Comission,
            Name_From, Name_To, Remarks, Payment_Type, Modified_By, Delete_Flag)
            Values (@Warehouse,@Entry_Date, @Tranfer_Type, @A_ID, @T_ID, @C_ID,
            @Multiplier, @Currency, @Include_Fees, @USD, @LBP, 
            @Rate, @AMT_Sent,@Comission,
            @Name_From, @Name_To, @Remarks, @Payment_Type, @Modified_By, @Delete_Flag)"

            ' SCOPE_IDENTITY is appended to the same batch, so ExecuteScalar returns the new row's
            ' identity. That value becomes MT_ID and later the R_ID of the service account
            ' statement.
            cmd = New SqlCommand(sql & "; Select SCOPE_IDENTITY()", con)
            cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = Entry_Date
            cmd.Parameters.Add("@Tranfer_Type", SqlDbType.NVarChar).Value = "Send Money"
            cmd.Parameters.Add("@T_ID", SqlDbType.NVarChar).Value = T_ID
            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = A_ID_S
            cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID
            cmd.Parameters.Add("@Rate", SqlDbType.NVarChar).Value = T_S_Rate.Text
            ' The stored sent amount is the total from Check_S_Amount, which already has the rate
            ' subtracted when fees are included.
            cmd.Parameters.Add("@AMT_Sent", SqlDbType.NVarChar).Value = T_S_Total_Amount.Text
            cmd.Parameters.Add("@Comission", SqlDbType.NVarChar).Value = Comission_S
            cmd.Parameters.Add("@USD", SqlDbType.NVarChar).Value = T_S_USD.Text
            cmd.Parameters.Add("@LBP", SqlDbType.NVarChar).Value = T_S_LBP.Text
            cmd.Parameters.Add("@Multiplier", SqlDbType.NVarChar).Value = T_S_Multiplier.Text
            cmd.Parameters.Add("@Currency", SqlDbType.NVarChar).Value = T_S_Currency.Text
            cmd.Parameters.Add("@Warehouse", SqlDbType.NVarChar).Value = CB_Warehouse.Text

            If CB_S_Include_Fees.Checked = True Then


                cmd.Parameters.Add("@Include_Fees", SqlDbType.NVarChar).Value = "1"
            Else
                cmd.Parameters.Add("@Include_Fees", SqlDbType.NVarChar).Value = "0"

            End If
            cmd.Parameters.Add("@Name_From", SqlDbType.NVarChar).Value = T_S_From.Text
            cmd.Parameters.Add("@Name_To", SqlDbType.NVarChar).Value = T_S_To.Text
            cmd.Parameters.Add("@Remarks", SqlDbType.NVarChar).Value = T_S_Remarks.Text
            cmd.Parameters.Add("@Payment_Type", SqlDbType.NVarChar).Value = Payment_Type
            cmd.Parameters.Add("@Delete_Flag", SqlDbType.NVarChar).Value = "0"
            cmd.Parameters.Add("@Modified_By", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper()
            con.Open()

            MT_ID = cmd.ExecuteScalar().ToString
            con.Close()

            'executing money flow on account or cash 
            If Payment_Type = "CASH" Then
                ' get currency
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    ' Multiply mode expresses the amount in LBP at the sell rate. With USD 10, LBP
                    ' 5000 and a sell rate of 1500, Paid_Amount is 10*1500+5000 = 20000. The boxes
                    ' are converted to Double implicitly and the result is stored back as text.
                    Paid_Amount = (T_S_USD.Text * Frm_Main.LBP_RATE_SELL) + T_S_LBP.Text
                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    ' Divide mode expresses the amount in USD: USD 10 and LBP 3000 at 1500 give
                    ' 10+3000/1500 = 12.
                    Paid_Amount = T_S_USD.Text + (T_S_LBP.Text / Frm_Main.LBP_RATE_SELL)
                End If
                'taking receipt number
                sql = " select max(receipt_number) FROM Payment_Details  "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim max_receipt_dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(max_receipt_dt)
                con.Close()
                ' MAX over an empty table returns NULL, whose ToString is empty, so the first
                ' receipt becomes 1. Otherwise the highest number plus one is used, so 41 gives
                ' 42.
                Receipt_Number = max_receipt_dt.Rows(0).Item(0).ToString
                If Receipt_Number = "" Then
                    Receipt_Number = "1"
                Else
                    Receipt_Number = CInt(max_receipt_dt.Rows(0).Item(0).ToString) + 1
                End If

                ' Total and Total_Amount both take Paid_Amount, and O_ID is fixed at '0'. The
                ' operation day, order ID and shift come from the main form's boxes.
                sql = "insert into payment_details (Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount) " &
                " values (@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Paid_Amount,'CASH',@Amount_USD,@Amount_LBP,@Exchange_Rate,@Paid_Amount)"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Parameter("@Receipt_Number", Receipt_Number)
                Add_Parameter("@C_ID", C_ID)
                Add_Parameter("@O_Date", Entry_Date)
                Add_Parameter("@Operation_Day", Frm_Main.T_Operation_Day.Text)
                Add_Parameter("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
                Add_Parameter("@Shift_ID", Frm_Main.T_Shift_ID.Text)
                Add_Parameter("@Paid_Amount", Paid_Amount)
                Add_Parameter("@Amount_USD", T_S_USD.Text)
                Add_Parameter("@Amount_LBP", T_S_LBP.Text)
                Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                'record in client statement 
                sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,'0','0','Money Transfer',@C_ID,@R_ID,'3')"
                ' Cash sends are logged to the client as a credit with both balances written as
                ' '0'. The Clients balance is neither read nor changed on this path.
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Parameter("@Entry_Date", Entry_Date)
                Add_Parameter("@Credit", Paid_Amount)
                Add_Parameter("@C_ID", C_ID)
                Add_Parameter("@R_ID", Receipt_Number)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            ElseIf Payment_Type = "ON ACCOUNT" Then

                ' Same base-currency conversion as the cash branch.
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                    Paid_Amount = (T_S_USD.Text * Frm_Main.LBP_RATE_SELL) + T_S_LBP.Text
                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    Paid_Amount = T_S_USD.Text + (T_S_LBP.Text / Frm_Main.LBP_RATE_SELL)
                End If
                'get account balance and update it 
                sql = "Select Account_Balance from Clients where ID =@C_ID"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@C_ID", C_ID)
                adp = New SqlDataAdapter(cmd)
                Dim Account_Dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Account_Dt)
                con.Close()
                ' The client must have a Clients row, because its first row is read directly.
                Dim Account_Balance_Before As String = Account_Dt.Rows(0).Item(0).ToString
                ' The account balance grows by the amount: 1000 before and 250 paid gives 1250
                ' after.
                Dim Account_Balance_After As String = CDbl(Account_Balance_Before) + CDbl(Paid_Amount)
                ' No receipt exists on this path. Add_Parameter turns this Nothing into an empty
                ' string for R_ID.
                Dim Account_Receipt_Number As String = Nothing

                'record in client statement 
                sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Money Transfer',@C_ID,@R_ID,'2')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Parameter("@Entry_Date", CStr(Now))
                Add_Parameter("@Debit", Paid_Amount)
                Add_Parameter("@Balance_Before", Account_Balance_Before)
                Add_Parameter("@Balance_After", Account_Balance_After)
                Add_Parameter("@C_ID", C_ID)
                Add_Parameter("@R_ID", Account_Receipt_Number)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                'update account balance for client 
                sql = " Update clients set Last_Transaction_Date=@Last_Transaction_Date, Account_Balance = @Account_Balance where ID=@C_ID"
                ' The new balance and the transaction time are written back after the statement
                ' row that records the same before and after values.
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Last_Transaction_Date", CStr(Now))
                Add_Parameter("@Account_Balance", Account_Balance_After)
                Add_Parameter("@C_ID", C_ID)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            'update service balance 
            sql = "Select Balance from Setup_Accounts_Services where ID=@A_ID "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@A_ID", A_ID_S)
            adp = New SqlDataAdapter(cmd)
            Dim Account_Balance As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Account_Balance)
            con.Close()
            ' The service account must exist, since its first row is read directly.
            Dim A_Balance_Before As String = Account_Balance.Rows(0).Item(0).ToString
            ' Both payment types add Paid_Amount to the service balance: 5000 before and 20000
            ' sent gives 25000. This is logged below as a debit with reference 'Add' and MT_ID as
            ' R_ID.
            Dim A_Balance_After As String = CDbl(A_Balance_Before) + CDbl(Paid_Amount)
            sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@A_ID  "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Balance", A_Balance_After)
            Add_Parameter("@A_ID", A_ID_S)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            'record in service statement 
            sql = " Insert Into Service_Account_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Add',@A_ID,@C_ID,@R_ID,'3')"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Parameter("@Entry_Date", CStr(Now))
            Add_Parameter("@Debit", Paid_Amount)
            Add_Parameter("@Balance_Before", A_Balance_Before)
            Add_Parameter("@Balance_After", A_Balance_After)
            Add_Parameter("@A_ID", A_ID_S)
            Add_Parameter("@C_ID", C_ID)
            Add_Parameter("@R_ID", MT_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            'record in funds if checked 
            If ConfigurationManager.AppSettings.Get("Funds") = "True" And Payment_Type = "CASH" Then
                ' Funds move only for cash sends when the Funds setting is the text True. The
                ' client name box supplies the fund statement name, and Receipt_Number comes from
                ' the cash branch above.
                Client_Name = T_Client_Name.Text
                Add_To_Funds()
            End If

            MsgBox("Successfully Saved")
            ' Clearing resets the type, client and amounts but keeps the selected account,
            ' warehouse and A_ID_S.
            Clear_Money_Sent()


        End If
    End Sub


    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        ' Opens the transaction report form.
        Frm_Reports_OMT_Transactions.Show()
    End Sub

    ''' <summary>
    ''' Appends a new Funds snapshot that moves the cashier cash by Paid_Amount and logs it in
    ''' Fund_Statement. A positive amount raises the cashier cash and a negative one, from the
    ''' receive save, lowers it. Callers must set Paid_Amount, Entry_Date, Client_Name and
    ''' Receipt_Number first.
    ''' </summary>
    Sub Add_To_Funds()
        '-----------add to fund safe and cashier---------------
        sql = "Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Funds_reader As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Funds_reader)
        con.Close()
        ' The values are read back through the DG_Drop grid with Item(column, row), in the column
        ' order of the select.
        DG_Drop.DataSource = Funds_reader
        Safe_Cash_Before = DG_Drop.Item(0, 0).Value.ToString
        Cashier_Cash_Before = DG_Drop.Item(1, 0).Value.ToString
        Safe_Cheques_Before = DG_Drop.Item(2, 0).Value.ToString
        Cashier_Cheques_Before = DG_Drop.Item(3, 0).Value.ToString
        ' Cashier cash of 300000 before plus a Paid_Amount of 20000 gives 320000. Safe cash and
        ' both cheque figures are copied unchanged into the new row.
        Cashier_Cash_After = CDbl(Cashier_Cash_Before) + CDbl(Paid_Amount)
        Safe_Cheques_After = Safe_Cheques_Before
        Cashier_Cheques_After = Cashier_Cheques_Before
        sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Safe_Cash", Safe_Cash_Before)
        Add_Parameter("@Cashier_Cash", Cashier_Cash_After)
        Add_Parameter("@Safe_Cheques", Safe_Cheques_After)
        Add_Parameter("@Cashier_Cheques", Cashier_Cheques_After)
        Add_Parameter("@Last_Modified", Entry_Date)
        Add_Parameter("@Modified_By", Frm_Login.T_USER.Text.ToUpper())
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        'record in fund statement 

        sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'CASH',@Notes,'3')"
        ' The statement uses the cashier cash before and after as its balances and the receipt
        ' number as its notes.
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Name", Client_Name)
        Add_Parameter("@Entry_Date", Entry_Date)
        Add_Parameter("@Debit", Paid_Amount)
        Add_Parameter("@Balance_Before", Cashier_Cash_Before)
        Add_Parameter("@Balance_After", Cashier_Cash_After)
        Add_Parameter("@Notes", Receipt_Number)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        '-----------add to fund safe and cashier------- Ended--------

    End Sub
    ''' <summary>
    ''' Clears the receive form with Initiate at 0 so the change handlers do not reprice, then
    ''' restores the default receive client. The account and A_ID_R are kept.
    ''' </summary>
    Sub Clear_Money_Received()
        Initiate = "0"
        T_ID_R = ""
        CB_R_Type.Text = ""
        Retrieve_Default_Client_R()
        T_R_From.Clear()
        T_R_To.Clear()
        T_R_LBP.Clear()
        T_R_Remarks.Clear()
        T_R_USD.Clear()
        T_R_LBP.Clear()
        T_R_Currency.Clear()
        T_R_Rate.Clear()
        T_R_Total_Amount.Clear()
        Initiate = "1"
    End Sub
    ''' <summary>
    ''' Send-side counterpart: the multiplier returns to 1 rather than blank and fee inclusion is
    ''' unchecked.
    ''' </summary>
    Sub Clear_Money_Sent()
        Initiate = "0"
        T_ID = ""
        CB_S_Type.Text = ""
        Retrieve_Default_Client()
        CB_S_Include_Fees.Checked = False
        T_S_Currency.Clear()
        T_S_From.Clear()
        T_S_To.Clear()
        T_S_LBP.Clear()
        T_S_Multiplier.Text = "1"
        T_S_Rate.Clear()
        T_S_Remarks.Clear()
        T_S_USD.Clear()
        T_S_Total_Amount.Clear()

        Initiate = "1"
    End Sub

    Private Sub B_S_Load_Client_Click(sender As Object, e As EventArgs) Handles BP_S_Load_Client.Click


        ' The receiver text tells the lookup form which side asked; the receive button sends
        ' 'Money Transfer R' instead.
        Frm_LookUp.T_Receiver.Text = "Money Transfer"
        Frm_LookUp.Show()

    End Sub

    ''' <summary>
    ''' Resolves the receive account name to its ID, leaving A_ID_R empty on no match, then
    ''' refreshes the receive currency.
    ''' </summary>
    Private Sub CB_R_Account_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_R_Account.SelectedIndexChanged
        Try
            sql = "Select Id from   Setup_Accounts_Services 
            where Delete_Flag='0' and Money_Transfer ='1'and  Account=@Account"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Account", CB_R_Account.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Account_Dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Account_Dt)
            con.Close()
            A_ID_R = Account_Dt.Rows(0).Item(0).ToString
        Catch ex As Exception
            A_ID_R = ""


        End Try
        Retrieve_Currency_R()
    End Sub

    ''' <summary>
    ''' Any edit to the received USD amount reprices the receive entry.
    ''' </summary>
    Private Sub T_R_USD_TextChanged(sender As Object, e As EventArgs) Handles T_R_USD.TextChanged
        Check_R_Amount()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BP_Button1.Click

        Frm_LookUp.T_Receiver.Text = "Money Transfer R"
        Frm_LookUp.Show()

    End Sub

    ''' <summary>
    ''' Saves a received transfer. It writes the Money_Transfers row, then a negative cash receipt
    ''' and a client statement entry. It then reduces the service account balance, and when funds
    ''' are enabled it lowers the cashier cash. The payment type is always CASH and the default
    ''' client is accepted.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        If A_ID_R = "" Then
            MsgBox("Account Selection is mandatory")
        ElseIf T_ID_R = "" Then
            MsgBox("Type Selection is mandatory")
        ElseIf T_R_USD.Text = "" And T_R_LBP.Text = "" Then
            MsgBox("Amount is mandatory")
        ElseIf T_R_Rate.Text = "" Then
            MsgBox("Re-Select your Transfer Type and Amount")
        Else
            ' This Now value dates the transfer, the receipt and the client statement; the service
            ' statement takes a fresh Now.
            Entry_Date = Now
            If T_R_USD.Text = "" Then
                T_R_USD.Text = "0"
            End If
            If T_R_LBP.Text = "" Then
                T_R_LBP.Text = "0"
            End If
            ' get currency
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                ' The amount is converted at the sell rate, while the total shown by
                ' Check_R_Amount uses the buy rate. USD 50 at a sell rate of 1500 with no LBP
                ' gives 75000.
                Paid_Amount = (T_R_USD.Text * Frm_Main.LBP_RATE_SELL) + CDbl(T_R_LBP.Text)
            ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                Paid_Amount = CDbl(T_R_USD.Text) + (CDbl(T_R_LBP.Text) / Frm_Main.LBP_RATE_SELL)
            End If
            'save Transaction

            sql = "Insert into Money_Transfers 
            (Warehouse,Entry_Date, Tranfer_Type, A_ID, T_ID, C_ID,
            Multiplier, Currency, Include_Fees, USD, LBP, 
            Rate, AMT_Sent,Comission,
            Name_From, Name_To, Remarks, Payment_Type, Modified_By, Delete_Flag)
            Values (@Warehouse,@Entry_Date, @Tranfer_Type, @A_ID, @T_ID, @C_ID,
            @Multiplier, @Currency, @Include_Fees, @USD, @LBP, 
            @Rate, @AMT_Sent,@Comission,
            @Name_From, @Name_To, @Remarks, @Payment_Type, @Modified_By, @Delete_Flag)"
            cmd = New SqlCommand(sql & "; Select SCOPE_IDENTITY()", con)
            cmd.Parameters.Add("@Entry_Date", SqlDbType.NVarChar).Value = Entry_Date
            cmd.Parameters.Add("@Tranfer_Type", SqlDbType.NVarChar).Value = "Receive Money"
            cmd.Parameters.Add("@Warehouse", SqlDbType.NVarChar).Value = CB_Warehouse.Text
            cmd.Parameters.Add("@T_ID", SqlDbType.NVarChar).Value = T_ID_R
            cmd.Parameters.Add("@A_ID", SqlDbType.NVarChar).Value = A_ID_R
            cmd.Parameters.Add("@C_ID", SqlDbType.NVarChar).Value = C_ID_R
            cmd.Parameters.Add("@Rate", SqlDbType.NVarChar).Value = T_R_Rate.Text
            ' AMT_Sent is the converted Paid_Amount rather than the displayed total. Commission is
            ' 0 and the multiplier is 1 on this path.
            cmd.Parameters.Add("@AMT_Sent", SqlDbType.NVarChar).Value = Paid_Amount
            cmd.Parameters.Add("@Comission", SqlDbType.NVarChar).Value = "0"
            cmd.Parameters.Add("@USD", SqlDbType.NVarChar).Value = T_R_USD.Text
            cmd.Parameters.Add("@LBP", SqlDbType.NVarChar).Value = T_R_LBP.Text
            cmd.Parameters.Add("@Multiplier", SqlDbType.NVarChar).Value = "1"
            cmd.Parameters.Add("@Currency", SqlDbType.NVarChar).Value = T_R_Currency.Text

            cmd.Parameters.Add("@Include_Fees", SqlDbType.NVarChar).Value = "0"

            cmd.Parameters.Add("@Name_From", SqlDbType.NVarChar).Value = T_R_From.Text
            cmd.Parameters.Add("@Name_To", SqlDbType.NVarChar).Value = T_R_To.Text
            cmd.Parameters.Add("@Remarks", SqlDbType.NVarChar).Value = T_R_Remarks.Text
            cmd.Parameters.Add("@Payment_Type", SqlDbType.NVarChar).Value = "CASH"
            cmd.Parameters.Add("@Delete_Flag", SqlDbType.NVarChar).Value = "0"
            cmd.Parameters.Add("@Modified_By", SqlDbType.NVarChar).Value = Frm_Login.T_USER.Text.ToUpper()
            con.Open()
            MT_ID = cmd.ExecuteScalar().ToString
            con.Close()
            'taking receipt number
            sql = " select max(receipt_number) FROM Payment_Details  "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim max_receipt_dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(max_receipt_dt)
            con.Close()
            ' Same receipt numbering as the send side: empty table gives 1, otherwise maximum plus
            ' one.
            Receipt_Number = max_receipt_dt.Rows(0).Item(0).ToString
            If Receipt_Number = "" Then
                Receipt_Number = "1"
            Else
                Receipt_Number = CInt(max_receipt_dt.Rows(0).Item(0).ToString) + 1
            End If
            'adding money to the client 
            Paid_Amount = "-" + Paid_Amount
            sql = "insert into payment_details (Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount) " &
                " values (@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Paid_Amount,'CASH',@Amount_USD,@Amount_LBP,@Exchange_Rate,@Paid_Amount)"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Parameter("@Receipt_Number", Receipt_Number)
            Add_Parameter("@C_ID", C_ID_R)
            Add_Parameter("@O_Date", Entry_Date)
            Add_Parameter("@Operation_Day", Frm_Main.T_Operation_Day.Text)
            Add_Parameter("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
            Add_Parameter("@Shift_ID", Frm_Main.T_Shift_ID.Text)
            Add_Parameter("@Paid_Amount", Paid_Amount)
            Add_Parameter("@Amount_USD", "-" & T_R_USD.Text)
            Add_Parameter("@Amount_LBP", "-" & T_R_LBP.Text)
            Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            'record in client statement 
            sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,@Debit,'0','0','0','Money Transfer Receive',@C_ID,@R_ID,'3')"
            ' The receive entry is logged to the client as a negative debit with balances written
            ' as '0'.
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Parameter("@Entry_Date", Entry_Date)
            Add_Parameter("@Debit", Paid_Amount)
            Add_Parameter("@C_ID", C_ID_R)
            Add_Parameter("@R_ID", Receipt_Number)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            'Deducting money from the service 
            sql = "Select Balance from Setup_Accounts_Services where ID=@A_ID "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@A_ID", A_ID_R)
            adp = New SqlDataAdapter(cmd)
            Dim Account_Balance As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Account_Balance)
            con.Close()
            ' Dropping the first character undoes the prefix and gives back 75000 for the service
            ' account.
            Paid_Amount = Paid_Amount.Substring(1)
            Dim A_Balance_Before As String = Account_Balance.Rows(0).Item(0).ToString
            ' The text operands are converted for the subtraction: 200000 - 75000 leaves 125000 on
            ' the service account, recorded as a credit with reference 'Deduct'.
            Dim A_Balance_After = A_Balance_Before - Paid_Amount
            sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@A_ID  "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Balance", CStr(A_Balance_After))
            Add_Parameter("@A_ID", A_ID_R)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            'record in service statement 
            sql = " Insert Into Service_Account_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Deduct',@A_ID,@C_ID,@R_ID,'3')"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Parameter("@Entry_Date", CStr(Now))
            Add_Parameter("@Credit", Paid_Amount)
            Add_Parameter("@Balance_Before", A_Balance_Before)
            Add_Parameter("@Balance_After", CStr(A_Balance_After))
            Add_Parameter("@A_ID", A_ID_R)
            Add_Parameter("@C_ID", C_ID_R)
            Add_Parameter("@R_ID", MT_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            'record in funds if checked 
            If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
                ' Unlike the send side, funds move here without any payment type test.
                Client_Name = T_Client_Name_R.Text
                'the amount made negative because the money changer always pays out the money
                Paid_Amount = Paid_Amount * -1
                ' With -75000, Add_To_Funds takes the cashier cash from 300000 to 225000 and logs
                ' -75000 as the debit.
                Add_To_Funds()
            End If

            ' Clearing afterwards keeps the receive account and warehouse.
            MsgBox("Money Successfully Paid")
            Clear_Money_Received()

        End If
    End Sub

    ''' <summary>
    ''' Resolves the receive type name to T_ID_R, leaving it empty on no match, then refreshes the
    ''' receive currency.
    ''' </summary>
    Private Sub CB_R_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_R_Type.SelectedIndexChanged
        Try
            sql = "Select Id from Setup_Money_Transfer_Type where type=@Type"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Type", CB_R_Type.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Type_reader As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Type_reader)
            con.Close()
            T_ID_R = Type_reader.Rows(0).Item(0).ToString

        Catch ex As Exception
            T_ID_R = ""

        End Try
        Retrieve_Currency_R()
    End Sub


    Private Sub T_S_USD_TextChanged(sender As Object, e As EventArgs) Handles T_S_USD.TextChanged
        Check_S_Amount()
    End Sub

    Private Sub T_R_LBP_TextChanged(sender As Object, e As EventArgs) Handles T_R_LBP.TextChanged
        Check_R_Amount()

    End Sub

    ''' <summary>
    ''' Receive-side pricing follows the same flow as Check_S_Amount against the RECEIVE section,
    ''' without fee inclusion, so the total is always the converted amount. The rate is scaled by
    ''' the value in T_S_Multiplier, and an empty one shows the mandatory message.
    ''' </summary>
    Sub Check_R_Amount()

        If Initiate = 1 Then

            If A_ID_R = "" Then
                MsgBox("Account is mandatory")
            ElseIf T_ID_R = "" Then
                MsgBox("Type is mandatory")
            ElseIf T_S_Multiplier.Text = "" Then
                MsgBox("Multiplier value is mandatory")
            Else


                sql = "Select Config_Type,Min,Max,Rate,Comission,Currency from Money_Transfer_Configuration
                    Where Delete_Flag='0' and A_ID=@A_ID and T_ID=@T_ID and Section ='RECEIVE' order by Min asc"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@A_ID", A_ID_R)
                Add_Parameter("@T_ID", T_ID_R)
                adp = New SqlDataAdapter(cmd)
                Dim Configuration_reader As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Configuration_reader)
                con.Close()
                ' Config_Type of the first row, the one with the lowest Min, picks the mode, so at
                ' least one row must exist. Any other Config_Type leaves the rate and total
                ' unchanged.
                If Configuration_reader.Rows(0).Item(0).ToString = "Flat Rate" Then
                    'get rate 
                    T_R_Rate.Text = (Configuration_reader.Rows(0).Item(3).ToString) * CDbl(T_S_Multiplier.Text)
                    Comission_R = Configuration_reader.Rows(0).Item(4).ToString
                    ' Check Threshold
                    Dim Usd As String = T_R_USD.Text
                    Dim Lbp As String = T_R_LBP.Text
                    If Usd = "" Then
                        Usd = "0"
                    End If
                    If Lbp = "" Then
                        Lbp = "0"
                    End If

                    Currency = Configuration_reader.Rows(0).Item(5).ToString
                    Dim amt_sent As String
                    If Currency = "USD" Then
                        ' The amount is converted into the configuration's currency at the buy
                        ' rate. For USD, 100 USD plus 150000 LBP at 1500 gives 200; for any other
                        ' currency the same entry gives 150000+100*1500 = 300000.
                        amt_sent = CDbl(Usd) + CDbl(Lbp) / Frm_Main.LBP_RATE_Buy
                    Else
                        amt_sent = CDbl(Lbp) + CDbl(Usd) * Frm_Main.LBP_RATE_Buy
                    End If
                    T_R_Total_Amount.Text = amt_sent


                ElseIf Configuration_reader.Rows(0).Item(0).ToString = "Thresholds" Then
                    ' Check if the transfer thresholds
                    Dim Usd As String = T_R_USD.Text
                    Dim Lbp As String = T_R_LBP.Text
                    If Usd = "" Then
                        Usd = "0"
                    End If
                    If Lbp = "" Then
                        Lbp = "0"
                    End If

                    Currency = Configuration_reader.Rows(0).Item(5).ToString
                    Dim amt_sent As String
                    If Currency = "USD" Then
                        amt_sent = CDbl(Usd) + CDbl(Lbp) / Frm_Main.LBP_RATE_Buy
                    Else
                        amt_sent = CDbl(Lbp) + CDbl(Usd) * Frm_Main.LBP_RATE_Buy
                    End If
                    ' Same inclusive band lookup as on the send side, restricted to the RECEIVE
                    ' section. No matching band clears the rate.
                    sql = "Select Rate,Comission from Money_Transfer_Configuration
                    Where Delete_Flag='0' and Section='RECEIVE' and A_ID=@A_ID and T_ID=@T_ID and @Amount between Min and Max "
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@A_ID", A_ID_R)
                    Add_Parameter("@T_ID", T_ID_R)
                    ' The amount is passed as a float so that BETWEEN compares it numerically
                    ' against the band limits.
                    cmd.Parameters.Add("@Amount", SqlDbType.Float).Value = CDbl(amt_sent)
                    adp = New SqlDataAdapter(cmd)
                    Dim rate_Configuration_reader_R As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(rate_Configuration_reader_R)
                    con.Close()
                    If rate_Configuration_reader_R.Rows.Count = 0 Then
                        T_R_Rate.Clear()
                        Exit Sub
                    End If
                    ' Only the matching band's rate and commission are used, scaled by the
                    ' multiplier as in the flat rate case.
                    T_R_Rate.Text = (rate_Configuration_reader_R.Rows(0).Item(0).ToString) * CDbl(T_S_Multiplier.Text)
                    Comission_R = (rate_Configuration_reader_R.Rows(0).Item(1).ToString)
                    T_R_Total_Amount.Text = amt_sent
                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' Prices the current send entry: it sets T_S_Rate to the configured rate times the multiplier,
    ''' fills Comission_S, and sets T_S_Total_Amount. It runs on every amount, multiplier and fee
    ''' change once Initiate is 1. When the account, type or multiplier is missing, it shows a
    ''' message instead.
    ''' </summary>
    Sub Check_S_Amount()
        '----------start Check Amount --------------
        If Initiate = 1 Then

            If A_ID_S = "" Then
                MsgBox("Account is mandatory")
            ElseIf T_ID = "" Then
                MsgBox("Type is mandatory")
            ElseIf T_S_Multiplier.Text = "" Then
                MsgBox("Multiplier value is mandatory")
            Else

                'check if the amount is regular, cash cheque or thresholds 
                'based on the selection deduct the appropriate amount and record in setup money transfer accounts 
                sql = "Select Config_Type,Min,Max,Rate,Comission,Currency from Money_Transfer_Configuration
                    Where Delete_Flag='0' and A_ID=@A_ID and T_ID=@T_ID and Section ='SEND' order by Min asc"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@A_ID", A_ID_S)
                Add_Parameter("@T_ID", T_ID)
                adp = New SqlDataAdapter(cmd)
                Dim Configuration_reader As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Configuration_reader)
                con.Close()
                ' The first row by lowest Min decides the mode, so the account and type need at
                ' least one SEND row.
                If Configuration_reader.Rows(0).Item(0).ToString = "Flat Rate" Then
                    'get rate 
                    T_S_Rate.Text = (Configuration_reader.Rows(0).Item(3).ToString) * CDbl(T_S_Multiplier.Text)
                    Comission_S = Configuration_reader.Rows(0).Item(4).ToString
                    ' Check Threshold
                    Dim Usd As String = T_S_USD.Text
                    Dim Lbp As String = T_S_LBP.Text
                    If Usd = "" Then
                        Usd = "0"
                    End If
                    If Lbp = "" Then
                        Lbp = "0"
                    End If

                    Currency = Configuration_reader.Rows(0).Item(5).ToString
                    Dim amt_sent As String
                    If Currency = "USD" Then
                        ' Conversion at the buy rate into the configuration currency, traced the
                        ' same way as on the receive side: 100 USD plus 150000 LBP at 1500 gives
                        ' 200 for USD.
                        amt_sent = CDbl(Usd) + CDbl(Lbp) / Frm_Main.LBP_RATE_Buy
                    Else
                        amt_sent = CDbl(Lbp) + CDbl(Usd) * Frm_Main.LBP_RATE_Buy
                    End If
                    ' With fees included the rate is taken out of the amount, so 200 - 10 = 190;
                    ' otherwise the total is the full 200.
                    If CB_S_Include_Fees.Checked = True Then
                        T_S_Total_Amount.Text = amt_sent - T_S_Rate.Text
                    Else
                        T_S_Total_Amount.Text = amt_sent
                    End If

                ElseIf Configuration_reader.Rows(0).Item(0).ToString = "Thresholds" Then
                    ' Check if the transfer thresholds
                    Dim Usd As String = T_S_USD.Text
                    Dim Lbp As String = T_S_LBP.Text
                    If Usd = "" Then
                        Usd = "0"
                    End If
                    If Lbp = "" Then
                        Lbp = "0"
                    End If

                    Currency = Configuration_reader.Rows(0).Item(5).ToString
                    Dim amt_sent As String
                    If Currency = "USD" Then
                        amt_sent = CDbl(Usd) + CDbl(Lbp) / Frm_Main.LBP_RATE_Buy
                    Else
                        amt_sent = CDbl(Lbp) + CDbl(Usd) * Frm_Main.LBP_RATE_Buy
                    End If
                    ' BETWEEN includes both ends, so an amount equal to one band's Max and the
                    ' next band's Min can match both; the first returned row is used. When no band
                    ' matches, the rate is cleared so the transfer cannot be saved.
                    sql = "Select Rate,Comission from Money_Transfer_Configuration
                    Where Delete_Flag='0' and Section='SEND' and A_ID=@A_ID and T_ID=@T_ID and @Amount between Min and Max "
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@A_ID", A_ID_S)
                    Add_Parameter("@T_ID", T_ID)
                    ' The amount is passed as a float so that BETWEEN compares numerically.
                    cmd.Parameters.Add("@Amount", SqlDbType.Float).Value = CDbl(amt_sent)
                    adp = New SqlDataAdapter(cmd)
                    Dim rate_Configuration_reader As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(rate_Configuration_reader)
                    con.Close()
                    If rate_Configuration_reader.Rows.Count = 0 Then
                        T_S_Rate.Clear()
                        Exit Sub
                    End If
                    ' The rate is scaled by the multiplier, and the total below follows the same
                    ' fee rule as the flat rate case.
                    T_S_Rate.Text = (rate_Configuration_reader.Rows(0).Item(0).ToString) * CDbl(T_S_Multiplier.Text)
                    Comission_S = (rate_Configuration_reader.Rows(0).Item(1).ToString)
                    If CB_S_Include_Fees.Checked = True Then
                        T_S_Total_Amount.Text = amt_sent - T_S_Rate.Text
                    Else
                        T_S_Total_Amount.Text = amt_sent
                    End If
                End If

            End If

        End If

    End Sub
    ''' <summary>
    ''' Sets C_ID to the configured default client and shows its name. A missing or empty setting
    ''' skips the lookup, and an unknown ID leaves the name box as it was.
    ''' </summary>
    Public Sub Retrieve_Default_Client()

        C_ID = ConfigurationManager.AppSettings.Get("Money Transfer Client ID")
        If C_ID <> "" Then

            sql = " select Name FROM Clients where id=@C_ID "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@C_ID", C_ID)
            adp = New SqlDataAdapter(cmd)
            Dim Client_Selling_Price As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Client_Selling_Price)
            con.Close()
            If Client_Selling_Price.Rows.Count <> 0 Then
                T_Client_Name.Text = Client_Selling_Price.Rows(0).Item(0).ToString
            End If
        End If

    End Sub
    ''' <summary>
    ''' Receive-side twin, setting C_ID_R and T_Client_Name_R from the same setting.
    ''' </summary>
    Public Sub Retrieve_Default_Client_R()

        C_ID_R = ConfigurationManager.AppSettings.Get("Money Transfer Client ID")
        If C_ID_R <> "" Then

            sql = " select Name FROM Clients where id=@C_ID "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@C_ID", C_ID_R)
            adp = New SqlDataAdapter(cmd)
            Dim Client_Selling_Price As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Client_Selling_Price)
            con.Close()
            If Client_Selling_Price.Rows.Count <> 0 Then
                T_Client_Name_R.Text = Client_Selling_Price.Rows(0).Item(0).ToString
            End If
        End If

    End Sub
    ''' <summary>
    ''' Builds the connection and loads both default clients, then enables repricing. After that it
    ''' fills the type, account and warehouse lists and applies the warehouse visibility and access
    ''' rules.
    ''' </summary>
    Private Sub Frm_Operations_Money_Tranfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)

        'Style  
        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' AppSettings.Get(0) reads the first key in appSettings, so that entry must hold the
        ' connection string.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        '---------Sell Section--------------
        Retrieve_Default_Client()
        Retrieve_Default_Client_R()
        ' Repricing is switched on only after both default clients are loaded.
        Initiate = 1

        'get money transfer type SEND 
        CB_S_Type.Items.Clear()
        ' Only types that have at least one SEND configuration row are offered, sorted by name.
        sql = " select Type FROM Setup_Money_Transfer_Type 
        where id in (select distinct T_ID from Money_Transfer_Configuration where section ='SEND')
        order by Type ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim box_reader As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(box_reader)
        con.Close()
        ' On an empty table, Rows(0) throws and the empty Catch leaves the list empty. Otherwise
        ' the loop adds each row once and stops when i reaches Rows.Count.
        Try
            Dim i As Short = 0
            Do
                CB_S_Type.Items.Add(box_reader.Rows(i).Item(0).ToString)
                i += 1
            Loop Until i = box_reader.Rows.Count
        Catch
        End Try
        '---------Sell Section--End--------------


        '----------Buy Section--------------
        'get money transfer type RECEIVE
        CB_R_Type.Items.Clear()
        ' Only types that have at least one RECEIVE configuration row are offered.
        sql = " select Type FROM Setup_Money_Transfer_Type 
        where id in (select distinct T_ID from Money_Transfer_Configuration where section ='RECEIVE')
        order by Type ASC "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Rbox_reader As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Rbox_reader)
        con.Close()
        Try
            Dim i As Short = 0
            Do
                CB_R_Type.Items.Add(Rbox_reader.Rows(i).Item(0).ToString)
                i += 1
            Loop Until i = Rbox_reader.Rows.Count
        Catch
        End Try

        '----------Buy Section End--------------


        'Get accounts for the money changer
        CB_R_Account.Items.Clear()
        ' Both sides offer the same non-deleted accounts flagged for money transfer.
        CB_S_Account.Items.Clear()
        sql = " select Account FROM Setup_Accounts_Services where delete_flag ='0' and Money_Transfer='1' order by Account Asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Account_reader As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Account_reader)
        con.Close()
        Try
            Dim i As Short = 0
            Do
                CB_S_Account.Items.Add(Account_reader.Rows(i).Item(0).ToString)
                CB_R_Account.Items.Add(Account_reader.Rows(i).Item(0).ToString)
                i += 1
            Loop Until i = Account_reader.Rows.Count
        Catch
        End Try
        ' When exactly one account exists, it is preselected on both sides.
        If Account_reader.Rows.Count = 1 Then
            CB_S_Account.Text = Account_reader.Rows(0).Item(0).ToString
            CB_R_Account.Text = Account_reader.Rows(0).Item(0).ToString
        End If
        'warehouse section
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        ' The warehouse controls are shown only when Inventory Warehouses is True; either way,
        ' CB_Warehouse supplies the warehouse written by every insert.
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If


        ' Only access rights 1, 2 and 4 may change the warehouse.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If


        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Warehouse_reader As New DataTable

        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Warehouse_reader)
        con.Close()
        Try
            Dim i As Short = 0
            Do
                CB_Warehouse.Items.Add(Warehouse_reader.Rows(i).Item(0).ToString)
                i += 1
            Loop Until i = Warehouse_reader.Rows.Count
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Filters keys so that digits and backspace pass and minus passes only when the box is empty,
    ''' letting it lead the number. Every other key is swallowed, including a decimal point.
    ''' </summary>
    Private Sub T_S_USD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_S_USD.KeyPress

        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_S_USD.Text = "" Then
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
    ''' <summary>
    ''' Same key filter as the send USD box.
    ''' </summary>
    Private Sub T_S_LBP_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_S_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_S_LBP.Text = "" Then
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

    ''' <summary>
    ''' Same key filter for the received USD box.
    ''' </summary>
    Private Sub T_R_USD_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_R_USD.KeyPress

        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_R_USD.Text = "" Then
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


    ''' <summary>
    ''' Same key filter for the received LBP box.
    ''' </summary>
    Private Sub T_R_LBP_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_R_LBP.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then
            If Asc(e.KeyChar) = 45 Then
                If T_R_LBP.Text = "" Then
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

    ''' <summary>
    ''' Every parameter added this way is NVarChar, so numbers and dates reach SQL as text, and a
    ''' Nothing value is stored as an empty string.
    ''' </summary>
    Private Sub Add_Parameter(Name As String, Value As String)
        cmd.Parameters.Add(Name, SqlDbType.NVarChar).Value = If(Value, "")
    End Sub

End Class
