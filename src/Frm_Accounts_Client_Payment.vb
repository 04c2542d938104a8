' Records a client's receipt voucher. Cash, card and cheque entries are added one at a time, and
' each lowers the client's balance at once. Saving then writes the client statement, the fund and
' warehouse fund movements when the Funds setting is on, and a printed receipt when asked.
' RECEIVER must be set before the form loads, and it picks between a new receipt, printing one, or
' deleting entries from one. The sql, cmd, adp, con and transaction fields are shared by every
' method. Add and delete each recompute the totals through load_grid, and the save methods read
' those totals. If the form closes before a save sets save to 1, the entries are removed and their
' amounts go back to the client and to any card bank account.
Imports System.Data.SqlClient
Imports System.Configuration
Public Class Frm_Accounts_Client_Payment
    ''' <summary>
    ''' Every method overwrites these fields, so a command stays valid only until the next one is
    ''' built.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim temp As Double
    ''' <summary>
    ''' Set to 1 once Save_Payment commits, or on load in PRINT and DELETE modes. FormClosing undoes
    ''' the entries only while it is not 1.
    ''' </summary>
    Dim save As Integer
    Dim Type As String
    Public Email As String
    ''' <summary>
    ''' Expected values are "NEW", "PRINT" or "DELETE". Load and Button2_Click read it.
    ''' </summary>
    Public RECEIVER As String
    Public MOF As String
    ''' <summary>
    ''' Copied from the main form at load and written on every payment entry added.
    ''' </summary>
    Dim Operation_Day As String
    Dim Operation_Day_Order_ID As String
    Dim Shift_ID As String
    ''' <summary>
    ''' Amount of the entry being added, built from both currency fields by the Currency Control
    ''' setting. It is held as text and converted with CDbl where needed.
    ''' </summary>
    Dim Paid_Amount As String
    ''' <summary>
    ''' These three come from CB_Card_Type_SelectedIndexChanged and are blanked when the lookup
    ''' fails. A blank A_ID stops a card entry from being added.
    ''' </summary>
    Dim Credit_Card_Rate As String
    Dim Credit_Card_ID As String
    Dim A_ID As String
    ''' <summary>
    ''' Holds the single currency chosen at load; Print_Receipt uses item 0 to spell the total in
    ''' words.
    ''' </summary>
    Dim currencies As New List(Of CurrencyInfo)
    Dim Amount_After_Card_Rate As String
    ''' <summary>
    ''' Set at load for a new receipt, then set again to the current time by Save_Funds.
    ''' Save_Warehouse_Funds uses that later value.
    ''' </summary>
    Dim Entry_Date As String
    ''' <summary>
    ''' Snapshots read and computed in Save_Funds from the newest Funds row.
    ''' </summary>
    Dim Safe_Cash_Before As String
    Dim Cashier_Cash_Before As String
    Dim Safe_Cheques_Before As String
    Dim Cashier_Cheques_Before As String

    Dim Safe_Cash_After As String
    Dim Cashier_Cash_After As String
    Dim Safe_Cheques_After As String
    Dim Cashier_Cheques_After As String
    Dim Account_Balance As String
    Dim WH_ID As String
    ''' <summary>
    ''' Before and after values of the warehouse's three accounts, filled in Save_Warehouse_Funds.
    ''' </summary>
    Dim WH_Account_USD_Before As String
    Dim WH_Account_USD_After As String
    Dim WH_Account_Cheques_Before As String
    Dim WH_Account_Cheques_After As String
    Dim WH_Account_Sec_Before As String
    Dim WH_Account_Sec_After As String
    ''' <summary>
    ''' Sums of the main and secondary currency amounts over cash entries, built by load_grid and
    ''' added to the warehouse accounts.
    ''' </summary>
    Dim Total_CASH_MAIN As String
    Dim Total_Cash_Secondary As String
    ''' <summary>
    ''' Each save method begins its own transaction. Add and delete begin one only when the
    ''' connection is closed.
    ''' </summary>
    Dim transaction As SqlTransaction = Nothing
    ''' <summary>
    ''' "0" or "1". The last add, delete or save sets it, and Button2_Click checks it before acting.
    ''' </summary>
    Dim Transaction_Failed As String = "0"

    ''' <summary>
    ''' Takes a card entry's amount back off the bank account it raised when it was added, with a
    ''' 'Delete RV' history row. Nothing happens for an entry that is not a card. The caller opens
    ''' the connection and passes its transaction, if any.
    ''' </summary>
    Private Sub Reverse_Card_Entry(ByVal ID As String, ByVal tx As SqlTransaction)
        ' The history row is written before the balance changes because it reads a.Balance as its
        ' before value. For a balance of 1000 and an entry of 195, it records 1000 and 805, and
        ' the update below then sets the balance to 805.
        sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) select @Warehouse,@Entry_Date,'0',p.Amount_After_Card_Rate,a.Balance,a.Balance - p.Amount_After_Card_Rate,'Delete RV',@S_ID,'0',a.ID,'0' from Payment_Details p, Setup_Accounts a where p.id = @ID and p.Type = 'CREDIT CARD' and a.ID = p.A_ID"
        ' With tx Nothing, each command stands alone; FormClosing calls it this way.
        cmd = New SqlCommand(sql, con, tx)
        Add_Parameter("@Warehouse", CB_Warehouse.Text)
        Add_Parameter("@Entry_Date", T_Entry_Date.Text)
        Add_Parameter("@S_ID", T_C_ID.Text)
        Add_Parameter("@ID", ID)
        cmd.ExecuteNonQuery()
        ' Takes off Amount_After_Card_Rate, the same figure the add step put on the account, not
        ' the full paid amount.
        sql = "Update Setup_Accounts set balance = balance - (select Amount_After_Card_Rate from Payment_Details where id = @ID) where id = (select A_ID from Payment_Details where id = @ID and Type = 'CREDIT CARD')"
        cmd = New SqlCommand(sql, con, tx)
        Add_Parameter("@ID", ID)
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Parameters go onto the shared cmd, so each call must come after the New SqlCommand it is
    ''' meant for.
    ''' </summary>
    Private Sub Add_Parameter(ByVal name As String, ByVal value As Object)
        'Adds a value to the current command; a missing value is sent as an empty string
        If value Is Nothing Then
            value = ""
        End If
        ' Most values are text box strings, so they are sent as text and the server converts them
        ' to the column types.
        cmd.Parameters.AddWithValue(name, value)
    End Sub

    ''' <summary>
    ''' Swallows every keypress so the balance cannot be typed into.
    ''' </summary>
    Private Sub T_Account_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Account.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Writes the one Client_Statement row for the whole voucher and, on commit, marks the form
    ''' saved.
    ''' </summary>
    Public Sub Save_Payment()
        Try
            ' Any open connection is closed first so the transaction begins on a fresh open.
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()

            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            ' The credit is the voucher total. The after balance is T_Account, which already has
            ' every entry taken off.
            sql = " Insert Into Client_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Warehouse,@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Receipt Voucher',@C_ID,@R_ID,'3')"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Parameter("@Entry_Date", DTP_Entry_Date.Text)
            Add_Parameter("@Credit", T_Total.Text)
            Add_Parameter("@Balance_Before", T_Account_Before.Text)
            Add_Parameter("@Balance_After", T_Account.Text)
            Add_Parameter("@C_ID", T_C_ID.Text)
            Add_Parameter("@R_ID", T_Receipt_Number.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()


            transaction.Commit()
            ' Stops FormClosing from deleting the entries and returning their amounts.
            save = 1
        Catch ex As Exception
            ' Attempt to roll back the transaction. 
            If Not transaction Is Nothing Then

                transaction.Rollback()
            End If

            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            ' Button2_Click sees this and stops before funds, printing and closing.
            Transaction_Failed = "1"
            LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Refills the Z_Receipt tables with this voucher and opens one of three print forms, but only
    ''' when Print Voucher is ticked.
    ''' </summary>
    Public Sub Print_Receipt()
        'to print Receipt
        If CB_Print_Voucher.Checked Then
            ' TO Put the total Price in Words 
            Try
                ' Spells the total in the currency chosen at load. An empty or non-numeric total,
                ' or any other failure, leaves the words blank.
                Dim inword As New ToWord(Convert.ToDecimal(T_Total.Text), currencies(0))
                T_Invoice_txt.Text = inword.ConvertToEnglish()

            Catch
                T_Invoice_txt.Text = String.Empty
            End Try


            ' Both tables are emptied so they hold only this receipt. Each statement opens and
            ' closes the connection itself.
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

            ' T_Account is reformatted with the Standard named format before it is stored as
            ' Total_LBP.
            T_Account.Text = Format(T_Account.Text, "Standard")

            sql = "Insert into Z_Receipt (Entry_Date,Value_Date,Invoice_Id,Total,C_ID,Client_Name,Invoice_txt,Phone,Address,Total_LBP) values  (@Entry_Date,@Value_Date,@Invoice_Id,@Total,@C_ID,@Client_Name,@Invoice_txt,@Phone,@Address,@Total_LBP)"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Entry_Date", T_Entry_Date.Text)
            Add_Parameter("@Value_Date", DTP_Entry_Date.Text)
            Add_Parameter("@Invoice_Id", T_Receipt_Number.Text)
            Add_Parameter("@Total", T_Total.Text)
            Add_Parameter("@C_ID", T_C_ID.Text)
            Add_Parameter("@Client_Name", T_Client_NAME.Text)
            Add_Parameter("@Invoice_txt", T_Invoice_txt.Text)
            Add_Parameter("@Phone", T_Mobile.Text)
            Add_Parameter("@Address", T_Address.Text)
            Add_Parameter("@Total_LBP", T_Account.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            Dim i As Int16

            ' Writes one detail row per grid row, reading the total at index 6, the type at 2, and
            ' the bank, cheque number and cash date at 7 to 9. The loop is tested at the bottom,
            ' so row 0 is always read, and it stops before the last grid row.
            i = 0
            Do

                sql = "insert into Z_Receipt_DETAILS (Price, Type,Bank,Cheque_Number,Cash_Date) values (@Price,@Type,@Bank,@Cheque_Number,@Cash_Date)"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Price", DG_PMT.Item(6, i).Value.ToString)
                Add_Parameter("@Type", DG_PMT.Item(2, i).Value.ToString)
                Add_Parameter("@Bank", DG_PMT.Item(7, i).Value.ToString)
                Add_Parameter("@Cheque_Number", DG_PMT.Item(8, i).Value.ToString)
                Add_Parameter("@Cash_Date", DG_PMT.Item(9, i).Value.ToString)
                con.Open()

                cmd.ExecuteNonQuery()
                con.Close()
                i += 1
            Loop Until i = DG_PMT.Rows.Count - 1
            ' The dynamic layout flag wins first, then the A4 setting; anything else uses the
            ' thermal form.
            If Frm_Main.Dynamic_Print_Layouts = "1" Then
                Frm_Print_Receipt_Dynamic.Email = Email
                Frm_Print_Receipt_Dynamic.Show()
            ElseIf ConfigurationManager.AppSettings.Get("Print Voucher") = "A4" Then
                Frm_Print_Receipt.Show()
            Else
                If CB_Gift.Checked = True Then
                    ' The Gift receiver is set only when Gift is ticked.
                    Frm_Print_Receipt_Thermal.receiver = "Gift"
                End If
                Frm_Print_Receipt_Thermal.Show()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Runs on every close. It acts only while save is not 1, that is, for a new receipt that was
    ''' never committed.
    ''' </summary>
    Private Sub Frm_Client_Payment_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        'To update the client account if the form is closed befor saving and delete the Payment entry

        If save <> 1 Then

            ' A blank total becomes "0" so the CDbl below can convert it.
            If T_Total.Text = "" Then
                T_Total.Text = "0"
            End If
            ' Card entries raised their bank account when added, so each is taken back from it
            ' with a history row, as deleting the entry does, before the entries go.
            If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
                Dim r As Integer
                ' Goes over every grid row but the last. Each reversal opens and closes the
                ' connection with no transaction, so each one stands on its own.
                For r = 0 To DG_PMT.Rows.Count - 2
                    con.Open()
                    Reverse_Card_Entry(DG_PMT.Item(1, r).Value.ToString(), Nothing)
                    con.Close()
                Next
            End If
            ' Matches on both receipt number and the main form's Counter, so entries under the
            ' same receipt number with another counter stay.
            sql = "Delete Payment_Details where Receipt_Number = @Receipt_Number and Counter =@Counter "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Receipt_Number", T_Receipt_Number.Text)
            Add_Parameter("@Counter", CStr(Frm_Main.Counter))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()


            ' Each add lowered the client balance by its amount, so the total goes back. Entries
            ' of 100 and 50 give T_Total 150, and 150 is added back, rounded to two places.
            sql = "Update Clients set Last_Transaction_Date=@Last_Transaction_Date,account_balance =  round(account_balance +@Total,2) 
                where id= @ID"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Last_Transaction_Date", CStr(Now()))
            Add_Parameter("@Total", CDbl(T_Total.Text))
            Add_Parameter("@ID", T_C_ID.Text.ToString())
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            L_Invoice_Total.Visible = False
        End If
    End Sub

    Private Sub Frm_Client_Payment_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        ' A new receipt starts unsaved; the PRINT and DELETE branches below set save to 1.
        save = 0
        con = New SqlConnection
        ' The connection string is the first appSettings entry, taken by position.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        L_Main_Currency.Text = Frm_Main.Main_Currency_Label
        ' A label of "-" means there is no secondary currency, so its label and field are hidden.
        If Frm_Main.Secondary_Currency_Label = "-" Then
            L_Secondary_Currency.Visible = False
            T_Secondary_Currency.Visible = False
        Else
            L_Secondary_Currency.Text = Frm_Main.Secondary_Currency_Label
        End If

        ' T_Account must be filled by the caller before the form shows; Load only reads it.
        Account_Balance = T_Account.Text
        L_Balance.Text = "Balance: ".ToUpper + Account_Balance
        If ConfigurationManager.AppSettings.Get("Print Voucher Default") = "False" Then
            CB_Print_Voucher.Checked = False
        Else
            CB_Print_Voucher.Checked = True
        End If

        ' A Currency setting of "USD" or "LBP" picks that currency, and any other value falls back
        ' to USD.
        If ConfigurationManager.AppSettings.Get("Currency") = "USD" Then
            currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))
        Else
            If ConfigurationManager.AppSettings.Get("Currency") = "LBP" Then
                currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.LBP))
            Else
                currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))
            End If
        End If
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        Shift_ID = Frm_Main.T_Shift_ID.Text


        CB_Bank.Items.Clear()

        sql = " select Bank FROM Setup_Bank "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dtb As New DataTable
        con.Open()
        ' The select runs once here and again inside Fill; only Fill's run fills the table.
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtb)
        con.Close()
        DG_Drop.DataSource = dtb
        ' The bottom-tested loop adds each row's bank name and stops at Rows.Count. An empty
        ' table, or any failure, ends the fill quietly through the empty Catch.
        Try
            Dim i As Int16
            i = 0
            Do
                CB_Bank.Items.Add(DG_Drop.Item(0, i).Value.ToString)

                i += 1
            Loop Until i = DG_Drop.Rows.Count
        Catch
        End Try
        CB_Card_Type.Items.Clear()

        sql = " select Card_Type FROM Setup_Cards_Type where delete_flag='0' order by card_Type asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dtb1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtb1)
        con.Close()
        DG_Drop.DataSource = dtb1
        ' This loop stops one row sooner than the bank loop, at Rows.Count - 1.
        Try

            Dim i As Int16
            i = 0
            Do

                CB_Card_Type.Items.Add(DG_Drop.Item(0, i).Value.ToString)

                i += 1
            Loop Until i = DG_Drop.Rows.Count - 1
        Catch
        End Try


        If RECEIVER = "NEW" Then

            ' The new number is the highest existing one plus 1. With no rows, max returns NULL,
            ' which shows as empty text, and the number becomes 1. A highest number of 41 gives
            ' 42.
            sql = " select max(receipt_number) FROM Payment_Details  "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dtb3 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtb3)
            con.Close()
            DG_Drop.DataSource = dtb3

            T_Receipt_Number.Text = DG_Drop.Item(0, 0).Value.ToString

            If T_Receipt_Number.Text = "" Then
                T_Receipt_Number.Text = "1"
            Else

                T_Receipt_Number.Text = CInt(DG_Drop.Item(0, 0).Value.ToString) + 1

            End If


            ' Card history rows are written with this date. Save_Funds later matches on it to
            ' stamp them with the receipt number.
            T_Entry_Date.Text = Now()
            Entry_Date = T_Entry_Date.Text


        ElseIf RECEIVER = "PRINT" Then


            ' Printing an existing receipt, so closing must not undo it, and adding or editing
            ' entries is turned off.
            save = 1

            B_Add.Enabled = False
            DG_PMT.Enabled = False

            B_Save_Close.Text = "Print Receipt Voucher"
            load_grid()

        ElseIf RECEIVER = "DELETE" Then

            ' The grid stays enabled so entries can be deleted one by one. Button2_Click has no
            ' branch for this mode.
            save = 1

            B_Save_Close.Text = "Update Receipt Voucher"
            load_grid()
        End If
        ' The default warehouse text is set before the list is filled, and it stays even if it is
        ' not in the list.
        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then

            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If
        ' Only access rights "1", "2" and "4" may change the warehouse.
        If Frm_Login.T_Access_Right.Text <> "1" And Frm_Login.T_Access_Right.Text <> "2" And Frm_Login.T_Access_Right.Text <> "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If
        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dtb2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtb2)
        con.Close()
        ' Reads straight from the DataTable and stops after its last row. An empty table ends the
        ' fill through the Catch.
        Try
            Dim i As Int16
            i = 0
            Do
                CB_Warehouse.Items.Add(dtb2.Rows(i).ItemArray(0).ToString())
                i += 1
            Loop Until i = dtb2.Rows.Count
        Catch
        End Try
    End Sub

    Private Sub RB_Cash_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RB_Cash.CheckedChanged
        RB_LOAD()
    End Sub
    ''' <summary>
    ''' P1 shows for all three methods. Cheque details show only for cheques, and card type and card
    ''' ending only for cards. With none ticked, nothing changes.
    ''' </summary>
    Public Sub RB_LOAD()
        'To select the type of payment
        If RB_Cash.Checked = True Then
            P1.Visible = True
            P_Cheque.Visible = False
            P_Credit_Cards.Visible = False
            P_Card_Ending.Visible = False
            Type = "CASH"
        ElseIf RB_Credit_Card.Checked = True Then
            Type = "CREDIT CARD"
            P1.Visible = True
            P_Cheque.Visible = False
            P_Credit_Cards.Visible = True
            P_Card_Ending.Visible = True
        ElseIf RB_Cheque.Checked = True Then
            Type = "CHEQUE"
            P1.Visible = True

            P_Cheque.Visible = True
            P_Credit_Cards.Visible = False
            P_Card_Ending.Visible = False

        End If
    End Sub
    Public Sub load_grid()

        ' The two amount columns are named after the currency labels, with any ] doubled so a
        ' label cannot close the bracket early. Indexes used on this grid sit one place after
        ' their column here: 1 for id, 3 and 4 for the two amounts, 6 for Total_Amount, and 10 for
        ' the trailing Type.
        sql = " select id,TYPE,Amount_USD as [" & Replace(Frm_Main.Main_Currency_Label, "]", "]]") & "],
                AMOUNT_LBP as [" & Replace(Frm_Main.Secondary_Currency_Label, "]", "]]") & "],
                Exchange_Rate,Total_Amount,Bank,Cheque_Number,Cash_Date,Type from PAYMENT_DETAILS  where receipt_number =@Receipt_Number"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Receipt_Number", T_Receipt_Number.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dtb As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dtb)
        con.Close()
        DG_PMT.DataSource = dtb
        With DG_PMT
            ' A cell goes into edit mode as soon as it is entered.
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG_PMT"
            DG_PMT.Columns(1).Visible = False
            ' With no secondary currency, columns 4 to 6 are hidden.
            If Frm_Main.Secondary_Currency_Label = "-" Then
                DG_PMT.Columns(5).Visible = False
                DG_PMT.Columns(6).Visible = False
                DG_PMT.Columns(4).Visible = False
            End If
        End With
        Try

            ' Totals restart at zero so each reload sums the grid afresh.
            T_Total.Text = "0"
            T_Total_Cash.Text = "0"
            T_Total_Visa.Text = "0"
            T_Total_Cheques.Text = "0"
            Total_CASH_MAIN = "0"
            Total_Cash_Secondary = "0"
            Dim i As Integer

            i = 0
            Do
                ' Adds each row's total to T_Total and to its method's total. A CASH row of 100
                ' and a CREDIT CARD row of 50 give T_Total 150, cash 100 and cards 50. Any failed
                ' read stops the loop, and the sums reached so far are kept.
                T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_PMT.Item(6, i).Value.ToString)

                If DG_PMT.Item(10, i).Value.ToString = "CASH" Then
                    T_Total_Cash.Text = CDbl(T_Total_Cash.Text) + CDbl(DG_PMT.Item(6, i).Value.ToString)

                ElseIf DG_PMT.Item(10, i).Value.ToString = "CREDIT CARD" Then
                    T_Total_Visa.Text = CDbl(T_Total_Visa.Text) + CDbl(DG_PMT.Item(6, i).Value.ToString)
                ElseIf DG_PMT.Item(10, i).Value.ToString = "CHEQUES" Then
                    T_Total_Cheques.Text = CDbl(T_Total_Cheques.Text) + CDbl(DG_PMT.Item(6, i).Value.ToString)
                End If
                ' Cash rows also sum their main and secondary amounts separately for
                ' Save_Warehouse_Funds.
                If DG_PMT.Item(10, i).Value.ToString = "CASH" Then
                    Total_CASH_MAIN = CDbl(Total_CASH_MAIN) + CDbl(DG_PMT.Item(3, i).Value.ToString)
                    Total_Cash_Secondary = CDbl(Total_Cash_Secondary) + CDbl(DG_PMT.Item(4, i).Value.ToString)
                End If
                i += 1
            Loop Until i = DG_PMT.Rows.Count - 1
        Catch
        End Try
        Dim Saving As String
        Saving = T_Total.Text


        ' T_Account already holds the balance after the entries, since Add lowers it and a delete
        ' raises it, so the total is not taken off again.
        Account_Balance = CDbl(T_Account.Text)
        ' T_Account already reflects every add and delete, so it is shown as it is.
        L_Balance.Text = "Balance: " + Account_Balance


        ' A single row is treated as no entries, so the save button is hidden.
        If DG_PMT.Rows.Count <> 1 Then

            B_Save_Close.Visible = True

        Else
            B_Save_Close.Visible = False

        End If

    End Sub

    Private Sub RB_Cheque_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RB_LOAD()

    End Sub


    Private Sub RB_Credit_Card_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RB_LOAD()
    End Sub

    Private Sub CB_Credit_Card_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub CB_Warehouse_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Warehouse.SelectedIndexChanged

    End Sub

    Private Sub CB_Bank_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub

    Private Sub T_MAIN_CURRENCY_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_MAIN_CURRENCY.TextChanged

    End Sub

    Private Sub T_Secondary_Currency_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Secondary_Currency.TextChanged

    End Sub


    Private Sub CB_MY_ACCOUNT_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        e.Handled = True
    End Sub


    Private Sub DG_PMT_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_PMT.CellContentClick
        ' A click on the last grid row does nothing.
        If DG_PMT.SelectedRows(0).Index <> DG_PMT.RowCount - 1 Then
            Dim deletemessage, style, E_title, answer
            deletemessage = "Are you sure you want to Delete the Payment Entry ?"
            ' No is the default button, so pressing Enter keeps the entry.
            style = vbYesNo + vbCritical + vbDefaultButton2       ' Define buttons.
            E_title = "Confirm Delete !"
            answer = LocalizedMsgBox(deletemessage, style, E_title)

            If answer = vbYes Then
                Try
                    ' A transaction is begun only when the connection is closed. Finally leaves it
                    ' closed after each path.
                    If con.State = ConnectionState.Closed Then
                        con.Open()
                        transaction = con.BeginTransaction()
                    End If
                    Transaction_Failed = "0"
                    Try
                        Dim x As Double


                        ' x is the selected row's total, and T_Account goes up by it straight
                        ' away. A balance of 380 and an entry of 120 give 500.
                        x = DG_PMT.Item(6, DG_PMT.SelectedRows(0).Index).Value.ToString()
                        T_Account.Text = CDbl(T_Account.Text) + x


                        ' A card entry raised its bank account when added, so the amount is taken
                        ' back from it, with a history row.
                        If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
                            ' Runs inside the same transaction, so a failure rolls back the bank
                            ' reversal together with the delete.
                            Reverse_Card_Entry(DG_PMT.Item(1, DG_PMT.SelectedRows(0).Index).Value.ToString(), transaction)
                        End If

                        sql = "Delete Payment_Details where id = @ID"

                        cmd = New SqlCommand(sql, con)
                        Add_Parameter("@ID", DG_PMT.Item(1, DG_PMT.SelectedRows(0).Index).Value.ToString())
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                        ' Gives x back to the client, rounded to two places, undoing what the add
                        ' took off.
                        sql = "Update Clients set Last_Transaction_Date=@Last_Transaction_Date, account_balance = round(account_balance + @Amount,2) where id= @C_ID"
                        cmd = New SqlCommand(sql, con)
                        Add_Parameter("@Last_Transaction_Date", CStr(Now()))
                        Add_Parameter("@Amount", x)
                        Add_Parameter("@C_ID", T_C_ID.Text.ToString())
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        transaction.Commit()
                    Catch ex As Exception
                        ' Attempt to roll back the transaction. 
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
                    ' Only a successful delete reloads the grid and recomputes the totals.
                    If Transaction_Failed = "0" Then
                        load_grid()
                    End If
                Catch
                End Try
            End If
        End If

    End Sub

    Private Sub T_USD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_MAIN_CURRENCY.KeyPress


    End Sub

    Private Sub L_Main_Currency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles L_Main_Currency.Click

    End Sub

    Private Sub T_NAME_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Client_NAME.KeyPress
        e.Handled = True
    End Sub

    Private Sub B_CLOSE_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub T_ChequeNum_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Bank_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Credit_Card_KeyPress1(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub T_Amount_LBP_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Secondary_Currency.KeyPress


    End Sub

    ''' <summary>
    ''' Adds one payment entry: it writes the Payment_Details row, raises the card's bank account
    ''' when Funds is on, and lowers the client balance, all in one transaction.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click
        'To Add Payment entry to Payment_Details table
        If T_MAIN_CURRENCY.Text = "" And T_Secondary_Currency.Text = "" Then
            LocalizedMsgBox("Payment Amount is mandatory")

        ElseIf (Not RB_Cash.Checked And Not RB_Cheque.Checked And Not RB_Credit_Card.Checked And Not RB_Credit_Card.Checked) Then
            LocalizedMsgBox("Payment Method is mandatory")

        ElseIf RB_Credit_Card.Checked And (CB_Card_Type.Text = "" Or A_ID = "") Then
            LocalizedMsgBox("Card Type is mandatory")

        ElseIf RB_Cheque.Checked And (T_ChequeNum.Text = "" Or CB_Bank.Text = "") Then
            LocalizedMsgBox("Checque details are mandatory")

        Else
            Try
                ' A transaction is begun only on a closed connection. Finally closes it after
                ' every path.
                If con.State = ConnectionState.Closed Then
                    con.Open()
                    transaction = con.BeginTransaction()
                End If
                Transaction_Failed = "0"
                ' Blank amounts become "0" so CDbl works and the row stores zero.
                If T_MAIN_CURRENCY.Text = "" Then
                    T_MAIN_CURRENCY.Text = "0"
                End If
                If T_Secondary_Currency.Text = "" Then
                    T_Secondary_Currency.Text = "0"
                End If
                ' Multiply treats the secondary amount as units of the rate: main 10000 with
                ' secondary 2 at rate 1500 gives 13000. Divide converts the secondary amount down:
                ' main 10 with secondary 3000 at 1500 gives 12. With any other setting,
                ' Paid_Amount keeps whatever it held before.
                If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then

                    Paid_Amount = CDbl(T_Secondary_Currency.Text) * Frm_Main.LBP_RATE_SELL + CDbl(T_MAIN_CURRENCY.Text)
                ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then

                    Paid_Amount = CDbl(T_MAIN_CURRENCY.Text) + CDbl(T_Secondary_Currency.Text) / Frm_Main.LBP_RATE_SELL
                End If

                If RB_Cash.Checked = True Then

                    sql = "insert into payment_details (Counter,Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,
                Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount)  values (@Counter,@Warehouse,@Receipt_Number,@C_ID,
            @O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',
            @Paid_Amount,'CASH',@Amount_USD,@Amount_LBP,@Exchange_Rate,@Paid_Amount)"
                    '(NOTE       TOTAL IS FROM PAYMENT TO DELIVERY
                    'TOTAL_AMOUNT IS FROM PAMENT TO INVOICE PAYMENT)

                ElseIf RB_Credit_Card.Checked = True Then
                    ' Credit_Card_Rate is a percentage taken off the paid amount. Paying 200 at a
                    ' rate of 2.5 gives 200 - 5 = 195.
                    Amount_After_Card_Rate = Paid_Amount - (Paid_Amount * Credit_Card_Rate * 0.01)
                    sql = "insert into payment_details (Counter,Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,
                        Card_Type,Card_Number,Credit_Card_Id,Card_Rate,A_ID,Amount_After_Card_Rate)  values (@Counter,@Warehouse,@Receipt_Number,@C_ID,
                       @O_Date,@Operation_Day,@Operation_Day_Order_ID,
                       @Shift_ID,'0',@Paid_Amount,'CREDIT CARD',@Amount_USD,
                       @Amount_LBP,@Exchange_Rate,@Paid_Amount,
                       @Card_Type,@Card_Number,@Credit_Card_ID,
                       @Card_Rate,@A_ID,@Amount_After_Card_Rate)"
                    'A_ID is the Bank Account ID
                Else
                    sql = "insert into payment_details (Counter,Warehouse,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount,Bank,Cheque_Number,Cash_Date)  values (@Counter,@Warehouse,@Receipt_Number,@C_ID,@O_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Paid_Amount,'CHEQUES',@Amount_USD,@Amount_LBP,@Exchange_Rate,@Paid_Amount,@Bank,@Cheque_Number,@Cash_Date)"
                End If
                cmd = New SqlCommand(sql, con)
                ' Parameters for all three statements are added every time, and each statement
                ' uses only the names it contains. Card and cheque values that don't apply may be
                ' blank.
                Add_Parameter("@Counter", CStr(Frm_Main.Counter))
                Add_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Parameter("@Receipt_Number", T_Receipt_Number.Text)
                Add_Parameter("@C_ID", T_C_ID.Text)
                Add_Parameter("@O_Date", T_Entry_Date.Text)
                Add_Parameter("@Operation_Day", Operation_Day)
                Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
                Add_Parameter("@Shift_ID", Shift_ID)
                Add_Parameter("@Paid_Amount", Paid_Amount)
                Add_Parameter("@Amount_USD", T_MAIN_CURRENCY.Text)
                Add_Parameter("@Amount_LBP", T_Secondary_Currency.Text)
                Add_Parameter("@Exchange_Rate", CStr(Frm_Main.LBP_RATE_SELL))
                Add_Parameter("@Card_Type", CB_Card_Type.Text)
                Add_Parameter("@Card_Number", T_Card_Number.Text)
                Add_Parameter("@Credit_Card_ID", Credit_Card_ID)
                Add_Parameter("@Card_Rate", Credit_Card_Rate)
                Add_Parameter("@A_ID", A_ID)
                Add_Parameter("@Amount_After_Card_Rate", Amount_After_Card_Rate)
                Add_Parameter("@Bank", CB_Bank.Text)
                Add_Parameter("@Cheque_Number", T_ChequeNum.Text)
                Add_Parameter("@Cash_Date", DTP_Cash_Date.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()


                ' The bank account is read and written inside the transaction. A balance of 1000
                ' plus 195 becomes 1195, with an RV history row debiting 195. Its R_ID of '0' is
                ' replaced by Save_Funds.
                If (RB_Credit_Card.Checked = True And ConfigurationManager.AppSettings.Get("Funds") = "True") Then

                    sql = " Select Balance from Setup_accounts where id =@A_ID "
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@A_ID", A_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt_Temp As New DataTable
                    cmd.Transaction = transaction
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt_Temp)
                    DG_TEMP.DataSource = dt_Temp

                    Dim Account_Balance_bank_before As String
                    Dim Account_Balance_bank_After As String
                    ' A missing account leaves no row, so this read fails and everything rolls
                    ' back.
                    Account_Balance_bank_before = DG_TEMP.Item(0, 0).Value.ToString

                    Account_Balance_bank_After = CDbl(Account_Balance_bank_before) + CDbl(Amount_After_Card_Rate)


                    sql = "Update Setup_Accounts set balance= @Balance where id= @A_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@Balance", Account_Balance_bank_After)
                    Add_Parameter("@A_ID", A_ID)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()

                    sql = " Insert Into Bank_History ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,S_ID,R_ID,A_ID,Notes) values (@Warehouse,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'RV',@S_ID,'0',@A_ID,'0')"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@Warehouse", CB_Warehouse.Text)
                    Add_Parameter("@Entry_Date", T_Entry_Date.Text)
                    Add_Parameter("@Debit", Amount_After_Card_Rate)
                    Add_Parameter("@Balance_Before", Account_Balance_bank_before)
                    Add_Parameter("@Balance_After", Account_Balance_bank_After)
                    Add_Parameter("@S_ID", T_C_ID.Text)
                    Add_Parameter("@A_ID", A_ID)
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()

                End If
                T_MAIN_CURRENCY.Clear()
                T_Secondary_Currency.Clear()
                ' The client balance is read fresh inside the transaction, and the payment is
                ' taken off it. A balance of 500 with a payment of 120 leaves 380.
                sql = "select account_Balance from clients where Id =@C_ID "
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@C_ID", T_C_ID.Text)
                adp = New SqlDataAdapter(cmd)
                Dim dt_C As New DataTable
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt_C)
                Dim Previous As String
                Previous = dt_C.Rows(0).ItemArray(0).ToString()
                ' _____Update Client Balance
                Dim after As Double
                after = CDbl(Previous) - CDbl(Paid_Amount)
                sql = "Update Clients set Last_Transaction_Date=@Last_Transaction_Date, 
            account_balance = @Account_Balance 
            where id= @C_ID"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Last_Transaction_Date", CStr(Now()))
                Add_Parameter("@Account_Balance", CStr(after))
                Add_Parameter("@C_ID", T_C_ID.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()

                ' load_grid shows this value unchanged, so the balance is not taken off twice.
                T_Account.Text = after
                T_MAIN_CURRENCY.Text = ""
                T_Secondary_Currency.Text = ""

                transaction.Commit()
            Catch ex As Exception
                ' Attempt to roll back the transaction. 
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
        End If
        ' Only a successful add reloads the grid and decides whether the save button shows.
        If Transaction_Failed = "0" Then
            load_grid()

            If DG_PMT.Rows.Count <> 1 Then

                B_Save_Close.Visible = True

            Else
                B_Save_Close.Visible = False

            End If
        End If


    End Sub
    ''' <summary>
    ''' Adds this voucher's cash, per currency, and its cheques to the chosen warehouse's three
    ''' accounts. It writes a statement row for each amount that is not zero.
    ''' </summary>
    Public Sub Save_Warehouse_Funds()
        ' A blank warehouse falls back to the configured default.
        If CB_Warehouse.Text = "" Then
            CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString
        End If
        Try
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            ' The warehouse must exist and not be flagged deleted. Otherwise Rows(0) fails, the
            ' transaction rolls back, and the save is marked failed.
            sql = "Select ID, Account,Account_Cheques,Account_Secondary
                    from Setup_Warehouses 
                    where Warehouse=@Warehouse and delete_Flag='0' "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt1_W As New DataTable
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1_W)
            WH_ID = dt1_W.Rows(0).ItemArray(0)
            WH_Account_USD_Before = dt1_W.Rows(0).ItemArray(1)
            WH_Account_Cheques_Before = dt1_W.Rows(0).ItemArray(2)
            WH_Account_Sec_Before = dt1_W.Rows(0).ItemArray(3)

            ' Each account grows by its own total. An Account of 1000 with 150 main cash becomes
            ' 1150.
            WH_Account_Sec_After = CDbl(WH_Account_Sec_Before) + CDbl(Total_Cash_Secondary)
            WH_Account_USD_After = CDbl(WH_Account_USD_Before) + CDbl(Total_CASH_MAIN)
            WH_Account_Cheques_After = CDbl(WH_Account_Cheques_Before) + CDbl(T_Total_Cheques.Text)

            sql = "Update Setup_Warehouses set Account=@Account, 
                    Account_Cheques=@Account_Cheques, 
                    Account_Secondary=@Account_Secondary
                    where Id=@WH_ID "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Account", WH_Account_USD_After)
            Add_Parameter("@Account_Cheques", WH_Account_Cheques_After)
            Add_Parameter("@Account_Secondary", WH_Account_Sec_After)
            Add_Parameter("@WH_ID", WH_ID)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()


            ' Entry_Date here is the time Save_Funds set just before, because Button2_Click calls
            ' Save_Funds first.
            If CDbl(Total_CASH_MAIN) <> 0 Then
                sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'MONEY',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Employee", Frm_Login.T_USER.Text)
                Add_Parameter("@WH_ID", WH_ID)
                Add_Parameter("@Name", T_Client_NAME.Text)
                Add_Parameter("@Entry_Date", Entry_Date)
                Add_Parameter("@Debit", Total_CASH_MAIN)
                Add_Parameter("@Balance_Before", WH_Account_USD_Before)
                Add_Parameter("@Balance_After", WH_Account_USD_After)
                Add_Parameter("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            If CDbl(Total_Cash_Secondary) <> 0 Then
                sql = " Insert Into Warehouse_Fund_Statement ( Employee,Remarks,WH_ID,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'MONEY SECONDARY',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Employee", Frm_Login.T_USER.Text)
                Add_Parameter("@WH_ID", WH_ID)
                Add_Parameter("@Name", T_Client_NAME.Text)
                Add_Parameter("@Entry_Date", Entry_Date)
                Add_Parameter("@Debit", Total_Cash_Secondary)
                Add_Parameter("@Balance_Before", WH_Account_Sec_Before)
                Add_Parameter("@Balance_After", WH_Account_Sec_After)
                Add_Parameter("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            ' The cheque total is compared as text against "0"; load_grid writes it as a number.
            If T_Total_Cheques.Text <> "0" Then
                sql = " Insert Into Warehouse_Fund_Statement (Employee,Remarks,WH_ID,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Employee,N'',@WH_ID,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'CHEQUES',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Employee", Frm_Login.T_USER.Text)
                Add_Parameter("@WH_ID", WH_ID)
                Add_Parameter("@Name", T_Client_NAME.Text)
                Add_Parameter("@Entry_Date", Entry_Date)
                Add_Parameter("@Debit", T_Total_Cheques.Text)
                Add_Parameter("@Balance_Before", WH_Account_Cheques_Before)
                Add_Parameter("@Balance_After", WH_Account_Cheques_After)
                Add_Parameter("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If

            transaction.Commit()
        Catch ex As Exception
            ' Attempt to roll back the transaction. 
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

    End Sub

    ''' <summary>
    ''' Save_Payment, Save_Funds and Save_Warehouse_Funds each commit separately and reset
    ''' Transaction_Failed at their start. A failed Save_Payment stops the save there; otherwise the
    ''' print and close calls run after all three regardless of their outcome.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save_Close.Click
        'To save the payment or to print receipt

        If DG_PMT.RowCount = 1 Then
            ' One grid row means no entries yet.
            LocalizedMsgBox("You need to add a payment before you save")
        Else
            If RECEIVER = "NEW" Then
                ' The flag holds whatever the last add, delete or save left. After a failure, Save
                ' does nothing until a later add or delete succeeds.
                If Transaction_Failed = "0" Then
                    Save_Payment()
                    If Transaction_Failed <> "0" Then Exit Sub
                    If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
                        Save_Funds()
                        Save_Warehouse_Funds()
                    End If
                    Print_Receipt()
                    Me.Close()
                End If
            Else
                If RECEIVER = "PRINT" Then
                    If Transaction_Failed = "0" Then
                        Print_Receipt()
                        Me.Close()
                    End If
                End If
            End If

        End If
    End Sub
    ''' <summary>
    ''' Appends a new Funds snapshot in which cashier cash and cashier cheques grow by this
    ''' voucher's totals. It writes matching Fund_Statement rows and stamps the voucher's card
    ''' history rows with the receipt number.
    ''' </summary>
    Public Sub Save_Funds()
        'To update the Company funds

        Entry_Date = Now()
        Try
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            ' Only the first row, the newest by ID, is used. An empty Funds table makes the read
            ' fail and the save roll back.
            sql = "Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dtb As New DataTable
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dtb)

            DG_Drop.DataSource = dtb
            Safe_Cash_Before = DG_Drop.Item(0, 0).Value.ToString
            Cashier_Cash_Before = DG_Drop.Item(1, 0).Value.ToString
            Safe_Cheques_Before = DG_Drop.Item(2, 0).Value.ToString
            Cashier_Cheques_Before = DG_Drop.Item(3, 0).Value.ToString
            ' Cashier cash of 2000 with 150 cash received becomes 2150. Safe cash and safe cheques
            ' are copied unchanged.
            Cashier_Cash_After = CDbl(Cashier_Cash_Before) + CDbl(T_Total_Cash.Text)
            Safe_Cheques_After = Safe_Cheques_Before
            Cashier_Cheques_After = CDbl(Cashier_Cheques_Before) + CDbl(T_Total_Cheques.Text)
            ' A new row is inserted rather than the old one updated, so the newest row is always
            ' the current state.
            sql = "Insert into funds(Warehouse,Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Warehouse,@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Last_Modified,@Modified_By)"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Parameter("@Safe_Cash", Safe_Cash_Before)
            Add_Parameter("@Cashier_Cash", Cashier_Cash_After)
            Add_Parameter("@Safe_Cheques", Safe_Cheques_After)
            Add_Parameter("@Cashier_Cheques", Cashier_Cheques_After)
            Add_Parameter("@Last_Modified", Entry_Date)
            Add_Parameter("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' A statement row is written only for a total that is not zero.
            If CDbl(T_Total_Cash.Text) <> 0 Then
                sql = " Insert Into Fund_Statement ( Warehouse,Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'CASH',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Parameter("@Name", T_Client_NAME.Text)
                Add_Parameter("@Entry_Date", Entry_Date)
                Add_Parameter("@Debit", T_Total_Cash.Text)
                Add_Parameter("@Balance_Before", Cashier_Cash_Before)
                Add_Parameter("@Balance_After", Cashier_Cash_After)
                Add_Parameter("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If
            If T_Total_Cheques.Text <> "0" Then
                sql = " Insert Into Fund_Statement (Warehouse,Name, Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Warehouse,@Name,@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'CHEQUES',@Notes,'3')"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Parameter("@Name", T_Client_NAME.Text)
                Add_Parameter("@Entry_Date", Entry_Date)
                Add_Parameter("@Debit", T_Total_Cheques.Text)
                Add_Parameter("@Balance_Before", Cashier_Cheques_Before)
                Add_Parameter("@Balance_After", Cashier_Cheques_After)
                Add_Parameter("@Notes", T_Receipt_Number.Text)
                cmd.Transaction = transaction
                cmd.ExecuteNonQuery()
            End If

            ' Every Bank_History row whose entry date equals T_Entry_Date gets this receipt
            ' number, including the RV rows that card entries wrote with R_ID '0'.
            sql = "Update Bank_History set R_ID = @R_ID where entry_date=@Entry_Date"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@R_ID", T_Receipt_Number.Text)
            Add_Parameter("@Entry_Date", T_Entry_Date.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            transaction.Commit()
        Catch ex As Exception
            ' Attempt to roll back the transaction. 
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
    End Sub

    ''' <summary>
    ''' Looks up the chosen card type's ID, rate and bank account. Any failure, including a type
    ''' with no row, blanks all three, which then blocks adding a card entry.
    ''' </summary>
    Private Sub CB_Card_Type_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Card_Type.SelectedIndexChanged
        Try
            sql = "select ID,Rate,A_ID from Setup_Cards_Type where delete_flag='0' and Card_Type=@Card_Type "
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Card_Type", CB_Card_Type.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            Credit_Card_ID = DG_TEMP.Item(0, 0).Value.ToString
            ' The rate is kept as text and later used as a percentage off the paid amount.
            Credit_Card_Rate = DG_TEMP.Item(1, 0).Value.ToString
            A_ID = DG_TEMP.Item(2, 0).Value.ToString
        Catch
            Credit_Card_ID = ""
            Credit_Card_Rate = ""
            A_ID = ""
        End Try
    End Sub

    Private Sub RB_Credit_Card_CheckedChanged_1(sender As Object, e As EventArgs) Handles RB_Credit_Card.CheckedChanged
        RB_LOAD()
    End Sub

    Private Sub RB_Cheque_CheckedChanged_1(sender As Object, e As EventArgs) Handles RB_Cheque.CheckedChanged
        RB_LOAD()
    End Sub

    ''' <summary>
    ''' A key with character code 39 is swallowed; every other key goes through.
    ''' </summary>
    Private Sub T_ChequeNum_KeyPress1(sender As Object, e As KeyPressEventArgs) Handles T_ChequeNum.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Same rule for the bank box: character code 39 is dropped and other keys pass.
    ''' </summary>
    Private Sub CB_Bank_KeyPress2(sender As Object, e As KeyPressEventArgs) Handles CB_Bank.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub CB_Warehouse_TextChanged(sender As Object, e As EventArgs) Handles CB_Warehouse.TextChanged

    End Sub
End Class
