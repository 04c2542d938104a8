Imports System.Configuration
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Public Class Frm_Operations_Return
    ''' <summary>
    ''' sql, cmd and adp are scratch objects: each database step overwrites sql and builds a new
    ''' command into cmd, so none of them keeps its value past the step that set it.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Single connection for the whole form, created in Load from the first appSettings value; most
    ''' steps open it just before executing and close it right after, while the transactional
    ''' routines join all their commands to one transaction on it.
    ''' </summary>
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Public Currency As String
    Public Equivalent_LBP As String
    ''' <summary>
    ''' Receiver "PRINT" puts the form in reprint mode: Load reloads the return in T_Return_Number
    ''' instead of starting one, buffer clicks are ignored and the save buttons only compute taxes
    ''' and print.
    ''' </summary>
    Public Receiver, Email As String
    ''' <summary>
    ''' Blank means the return is booked to the client in T_C_ID through Save_Return; any other
    ''' value sends the save through Save_Return_Other_Client and the follow-up forms to that client
    ''' instead. It is public, and the save buttons branch on it.
    ''' </summary>
    Public C_ID As String
    ''' <summary>
    ''' 0 until a save has run; FormClosing keeps the form open while it is 0 and the return grid
    ''' holds lines. Print mode sets it to 1 at load, since nothing needs saving.
    ''' </summary>
    Dim save As Integer
    ''' <summary>
    ''' Set to 1 just before the form closes itself after printing, so FormClosing closes without
    ''' asking.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    Dim VAT As String
    Dim currencies As New List(Of CurrencyInfo)
    ''' <summary>
    ''' Check_Stop_Discount and Check_Trigger choose which panel field drives the other: typing a
    ''' digit in T_Item_Discount sets Check_Stop_Discount to "0" so the new price follows the
    ''' discount, while typing in T_New_Price sets it to "1" and Check_Trigger to "1" so the
    ''' discount follows the price instead.
    ''' </summary>
    Dim Category, S_ID, Check_Trigger, Check_Stop_Discount, Barcode, Comission As String
    ''' <summary>
    ''' Values of the line being booked or cancelled, written and read within the same handler;
    ''' Total_Price also feeds both TextChanged handlers of the discount panel.
    ''' </summary>
    Dim Qty, Qty_Stock, Total_Price, Item_Discount, Final_Price, Type, Item_ID As String
    ''' <summary>
    ''' IDs of the Order_Return_Details row and of the Order_Details row it came from, taken from
    ''' the return line last clicked; the set-discount and cancel buttons act on them even after the
    ''' selection moves.
    ''' </summary>
    Public R_ID, OD_ID As String
    ''' <summary>
    ''' The four tax totals are strings computed just before Print_Return runs, either by a save
    ''' routine or by a print-mode button, and Print_Return builds the receipt header from them.
    ''' </summary>
    Public Total_Excise_Tax As String
    Public Total_State_Tax As String
    Public Total_Additional_Tax As String
    Public Total_After_Tax As String
    ''' <summary>
    ''' Key of the original order: load_Order_Charge_Details lists the Order_Details rows whose
    ''' O_Date equals it.
    ''' </summary>
    Public O_Date As String
    ''' <summary>
    ''' Transaction of the current save or cancel; every command run while it is pending sets
    ''' cmd.Transaction, and the Catch blocks roll it back.
    ''' </summary>
    Dim transaction As SqlTransaction = Nothing
    ''' <summary>
    ''' "0" or "1" for the last save or cancel; the buttons print, reload or move on only while it
    ''' is "0".
    ''' </summary>
    Dim Transaction_Failed As String = "0"

    ''' <summary>
    ''' Writes the panel's discount and new price to return line R_ID exactly as typed, with the VAT
    ''' of the new price, then reloads the grid and totals. The panel is hidden whether or not the
    ''' update is confirmed.
    ''' </summary>
    Private Sub B_Setdiscount_Click(sender As Object, e As EventArgs) Handles B_Setdiscount.Click


        If LocalizedMsgBox("Are you sure you want to Update the Selected Entry ?",
                           MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Update !") = vbYes Then

            ' The line's VAT follows the new price as when the line was added: VAT 10 on a new
            ' price of 20 gives 2, or 20 - 20 / 1.1 with VAT-inclusive prices.
            Dim VAT_Percentage As String = DG_Return_Details.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(7).Value & "" = R_ID).Cells(12).Value.ToString().Trim
            Dim VAT_Amount As Double
            If Not Frm_Main.Prices_TTC_Flag.Trim = "1" Then
                ' The text boxes and VAT_Percentage are strings converted implicitly to Double; a
                ' blank or non-numeric new price throws here, before anything is written, and no
                ' handler in this method catches it.
                VAT_Amount = VAT_Percentage * 0.01 * T_New_Price.Text
            Else
                VAT_Amount = T_New_Price.Text - (T_New_Price.Text / (1 + (VAT_Percentage * 0.01)))
            End If

            ' Only the line's discount, final price and VAT change; Price, Qty and Total_Price
            ' stay as booked, and stock and Order_Details quantities are untouched.
            sql = " Update Order_return_Details set item_discount =@Item_Discount, final_price=@Final_Price, VAT_Amount=@VAT_Amount where ID= @ID"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Discount", T_Item_Discount.Text)
            cmd.Parameters.AddWithValue("@Final_Price", T_New_Price.Text)
            cmd.Parameters.AddWithValue("@VAT_Amount", VAT_Amount)
            ' Appending "" turns a Nothing R_ID into an empty string, so the parameter always
            ' carries a value and simply matches no row.
            cmd.Parameters.AddWithValue("@ID", R_ID & "")
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Reloading rebuilds T_Subtotal and T_Total_VAT from the grid, so the edited line
            ' shows in T_Total at once.
            load_Order_Return_Details()
            Load_Return_Sum()

        End If

        P_Discount.Visible = False

    End Sub

    ''' <summary>
    ''' Undoes the return line last clicked (R_ID) in one transaction: takes the returned quantity
    ''' back out of stock, or reverses the linked service account and stock, then soft-deletes the
    ''' line and adds its quantity back to the original line's Qty_r. Nothing is kept unless every
    ''' step succeeds.
    ''' </summary>
    Private Sub B_Cancel_Return_Click(sender As Object, e As EventArgs) Handles B_Cancel_Return.Click

        ' The code treats the last grid row as the blank entry row (a RowCount of 1 means no
        ' lines), so a selection there does nothing.
        If DG_Return_Details.SelectedRows(0).Index = DG_Return_Details.RowCount - 1 Then

        Else
            If MessageBox.Show("Are you Sure you want to Cancel this Return?", "Close Confirmaiton", MessageBoxButtons.YesNo) = DialogResult.Yes Then

                Try

                    ' con is closed between steps elsewhere in the form, so this normally opens it
                    ' and begins the transaction that every command below joins.
                    If con.State = ConnectionState.Closed Then
                        con.Open()
                        transaction = con.BeginTransaction()
                    End If

                    ' Reset before any work, so a failure from an earlier attempt does not block
                    ' the success branch after the Try.
                    Transaction_Failed = "0"

                    ' The panel belongs to the line last clicked (R_ID), so every value is read from
                    ' that line, whichever row is selected now.
                    Dim Clicked_Row = DG_Return_Details.Rows.Cast(Of DataGridViewRow).First(Function(r) r.Cells(7).Value & "" = R_ID).Index
                    ' Qty is the quantity this return line put back; every step below undoes
                    ' exactly that amount.
                    Qty = DG_Return_Details(3, Clicked_Row).Value.ToString()
                    Type = DG_Return_Details(11, Clicked_Row).Value.ToString()
                    Item_ID = DG_Return_Details(10, Clicked_Row).Value.ToString()

                    ' Only STOCK and SERVICE lines carry side effects to undo; any other Type just
                    ' has the line deleted and its quantity restored below.
                    If Type = "STOCK" Then

                        sql = "Select qty from Stock where id=@ID"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", Item_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim diq As New DataTable

                        ' The command must be enlisted before it runs: SqlClient refuses to
                        ' execute a command on a connection with a pending local transaction
                        ' unless the command's Transaction is set. adp.SelectCommand is this same
                        ' cmd, so the Fill is covered too.
                        cmd.Transaction = transaction
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(diq)
                        DG_Temp.DataSource = diq

                        ' DG_Temp is a scratch grid whose first cell holds the stock quantity just
                        ' read; with no Stock row for Item_ID the read fails, the Catch rolls back
                        ' and nothing is cancelled.
                        Dim Stock_Qty = DG_Temp.Item(0, 0).Value.ToString
                        ' The new level is written as an absolute value read within this
                        ' transaction: 10 in stock less a returned 2 gives 8.
                        Stock_Qty = CDbl(Stock_Qty) - CDbl(Qty)
                        sql = " Update Stock set Qty = @Qty where ID = @ID"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Qty", CStr(Stock_Qty))
                        cmd.Parameters.AddWithValue("@ID", Item_ID)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                        sql = "Insert into Stock_Trace (Barcode, Description, Qty, Entry_Date, Source,Last_Modified,Last_Modified_by,Client) values (  @Barcode,@Description,@Qty,@Entry_Date,'Cancel Return Order',@Last_Modified,@User ,@Client )"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Barcode", DG_Return_Details(8, Clicked_Row).Value.ToString())
                        cmd.Parameters.AddWithValue("@Description", DG_Return_Details(1, Clicked_Row).Value.ToString())
                        ' The minus sign makes the trace negative, the mirror of the positive
                        ' entry written when the line was booked: a Qty of 2 is traced as -2.
                        cmd.Parameters.AddWithValue("@Qty", "-" & Qty)
                        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                        cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                        cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                        cmd.Parameters.AddWithValue("@Client", T_Client.Text)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                    ElseIf Type = "SERVICE" Then

                        ' Link settings are read from the original line OD_ID, the same
                        ' Order_Details columns the booking took through DG_Buffer.
                        sql = " Select Link_Account, AC_ID, Account_Action, Action_Amount,
                    Link_Stock, Service_Barcode from Order_Details
                    Where id =@ID "

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", OD_ID & "")
                        adp = New SqlDataAdapter(cmd)
                        Dim det As New DataTable

                        cmd.Transaction = transaction
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(det)
                        Dim Link_Account, AC_ID, Account_Action, Action_Amount, Link_Stock, Service_Barcode As String
                        ' A missing order line leaves det empty, Rows(0) throws and the whole
                        ' cancel is rolled back.
                        Link_Account = det.Rows(0).ItemArray(0).ToString.Trim
                        AC_ID = det.Rows(0).ItemArray(1).ToString.Trim
                        Account_Action = det.Rows(0).ItemArray(2).ToString.Trim
                        Action_Amount = det.Rows(0).ItemArray(3).ToString.Trim
                        Link_Stock = det.Rows(0).ItemArray(4).ToString.Trim
                        Service_Barcode = det.Rows(0).ItemArray(5).ToString.Trim

                        'If account is used which equals the one just deleted
                        If Link_Account = "1" Then

                            sql = "Select Balance from Setup_Accounts_Services where ID=@ID "

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@ID", AC_ID)
                            adp = New SqlDataAdapter(cmd)
                            Dim det1 As New DataTable

                            cmd.Transaction = transaction
                            adp.SelectCommand.ExecuteNonQuery()
                            adp.Fill(det1)

                            Dim Service_Main_Balance = det1.Rows(0).ItemArray(0).ToString

                            ' The per-unit amount scales with the cancelled quantity: 5 per unit
                            ' on a Qty of 3 moves the balance by 15.
                            Action_Amount = Action_Amount * Qty

                            ' Cancelling applies each action in its own direction, the opposite of
                            ' the booking step: Deduct lowers the balance and Add raises it, and
                            ' both log the amount as a Credit in Service_Account_Statement.
                            If Account_Action = "Deduct" Then

                                ' A balance of 100 less 15 leaves 85; both strings convert
                                ' implicitly to Double.
                                Dim Balance_After = Service_Main_Balance - Action_Amount

                                sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Balance", CStr(Balance_After))
                                cmd.Parameters.AddWithValue("@ID", AC_ID)
                                cmd.Transaction = transaction
                                cmd.ExecuteNonQuery()

                                sql = " Insert Into Service_Account_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Deduct (Cancel Sales Return)',@A_ID,@C_ID,@R_ID,'3')"

                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                                cmd.Parameters.AddWithValue("@Credit", Action_Amount)
                                cmd.Parameters.AddWithValue("@Balance_Before", Service_Main_Balance)
                                cmd.Parameters.AddWithValue("@Balance_After", CStr(Balance_After))
                                cmd.Parameters.AddWithValue("@A_ID", AC_ID)
                                cmd.Parameters.AddWithValue("@C_ID", T_C_ID.Text)
                                cmd.Parameters.AddWithValue("@R_ID", T_Return_Number.Text)
                                cmd.Transaction = transaction
                                cmd.ExecuteNonQuery()

                            ElseIf Account_Action = "Add" Then

                                ' A balance of 100 plus 15 gives 115.
                                Dim Balance_After = CDbl(Service_Main_Balance) + CDbl(Action_Amount)

                                sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Balance", CStr(Balance_After))
                                cmd.Parameters.AddWithValue("@ID", AC_ID)
                                cmd.Transaction = transaction
                                cmd.ExecuteNonQuery()

                                sql = " Insert Into Service_Account_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'Add (Cancel Sales Return)',@A_ID,@C_ID,@R_ID,'3')"

                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                                cmd.Parameters.AddWithValue("@Credit", Action_Amount)
                                cmd.Parameters.AddWithValue("@Balance_Before", Service_Main_Balance)
                                cmd.Parameters.AddWithValue("@Balance_After", CStr(Balance_After))
                                cmd.Parameters.AddWithValue("@A_ID", AC_ID)
                                cmd.Parameters.AddWithValue("@C_ID", T_C_ID.Text)
                                cmd.Parameters.AddWithValue("@R_ID", T_Return_Number.Text)
                                cmd.Transaction = transaction
                                cmd.ExecuteNonQuery()

                            End If

                        End If

                        ' Link_Stock "1" ties the service to a stock item through Service_Barcode;
                        ' the cancelled quantity is taken back out of it, among rows not flagged
                        ' deleted.
                        If Link_Stock = "1" Then
                            sql = " select Barcode,Description,Category,qty from stock where Barcode =@Barcode and delete_flag='0' "

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Barcode", Service_Barcode)
                            adp = New SqlDataAdapter(cmd)
                            Dim det2 As New DataTable

                            cmd.Transaction = transaction
                            adp.SelectCommand.ExecuteNonQuery()
                            adp.Fill(det2)


                            Dim s_qty As String
                            Dim S_Barcode, S_Description, S_Category As String
                            ' No matching stock row makes Rows(0) throw, which rolls the cancel
                            ' back.
                            S_Barcode = det2.Rows(0).ItemArray(0).ToString
                            S_Description = det2.Rows(0).ItemArray(1).ToString
                            S_Category = det2.Rows(0).ItemArray(2).ToString
                            s_qty = det2.Rows(0).ItemArray(3).ToString

                            ' Stock of 4 less a cancelled 1 leaves 3, written as an absolute
                            ' value.
                            s_qty = s_qty - Qty

                            sql = " Update Stock set qty= @Qty where Barcode =@Barcode and delete_flag='0' "

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Qty", s_qty)
                            cmd.Parameters.AddWithValue("@Barcode", Service_Barcode)
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()

                            sql = "Insert into Stock_Trace(Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@Barcode,@Description,@Category,@Qty,@Entry_Date,@Last_Modified,@User ,'Cancel Sales Return',@Client)"

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Barcode", S_Barcode)
                            cmd.Parameters.AddWithValue("@Description", S_Description)
                            cmd.Parameters.AddWithValue("@Category", S_Category)
                            cmd.Parameters.AddWithValue("@Qty", "-" & Qty)
                            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                            cmd.Parameters.AddWithValue("@Client", T_Client.Text)
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()

                        End If

                    End If

                    ' The line is soft-deleted; load_Order_Return_Details filters on delete_Flag
                    ' '0', so it drops out on the next reload.
                    sql = " Update Order_Return_Details set delete_Flag='1',Delete_Date=@Delete_Date, Delete_User =@User where ID =@ID "

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@ID", R_ID & "")
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()

                    ' Adding Qty back to Qty_r lets the original line be returned again: 1
                    ' remaining plus a cancelled 2 gives 3, and the line shows in DG_Buffer again
                    ' once Qty_r is above 0.
                    sql = " Update Order_Details set Qty_r = Qty_r +@Qty where  id =@ID"

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Qty", Qty)
                    cmd.Parameters.AddWithValue("@ID", OD_ID & "")
                    cmd.Transaction = transaction
                    cmd.ExecuteNonQuery()

                    ' Commit is reached only after every step succeeded; any exception before it
                    ' jumps to the Catch and nothing above is kept.
                    transaction.Commit()

                Catch ex As Exception
                    ' Rolling back undoes every write of this cancel that joined the transaction;
                    ' the connection is then closed and the failure reported.
                    If Not transaction Is Nothing Then
                        transaction.Rollback()
                    End If
                    If con.State = ConnectionState.Open Then con.Close()
                    Transaction_Failed = "1"
                    LocalizedMsgBox("Operation Failed.")
                Finally
                    If con.State = ConnectionState.Open Then con.Close()
                End Try

                ' Reloads run only on success, refreshing the buffer with its restored Qty_r, the
                ' return lines and the totals.
                If Transaction_Failed = "0" Then

                    LocalizedMsgBox("Return Cancellation successfully done.")

                    P_Discount.Visible = False

                    load_Order_Charge_Details()
                    load_Order_Return_Details()
                    Load_Return_Sum()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Save-and-refund button: saves the return as B_Save_Close does, prints it, then opens
    ''' Frm_Account_Client_Payment_Voucher filled with the credited client's row.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles B_Save_Refund.Click

        ' RowCount 1 is the blank entry row alone, so both counts mean an empty return.
        If DG_Return_Details.RowCount = 1 Or DG_Return_Details.RowCount = 0 Then

            LocalizedMsgBox("There are no Returned items!")

        Else
            ' Hide the save buttons
            B_Save_Close.Visible = False
            ' The buttons are hidden before saving so a second click cannot book the return twice;
            ' they stay hidden even if the save below fails.
            B_Save_Refund.Visible = False
            B_Save_Sale_Order.Visible = False


            If Receiver = "PRINT" Then

                ' Print mode recomputes only the tax totals Print_Return needs: total 150, VAT 15
                ' and an additional tax of 4 percent give 150 + 15 + 6 = 171.
                Total_Excise_Tax = "0"
                Total_State_Tax = CDbl(T_Total_VAT.Text)
                Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
                Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)

                Print_Return()

                'ByPass The form Closing MessageBox
                Skip_Close_Confirmation = 1
                Me.Close()

            Else

                If DG_Return_Details.RowCount = 1 Then
                    LocalizedMsgBox("There are no Returned items!")
                    Exit Sub
                End If

                ' C_ID decides who is credited: blank books the return to T_C_ID, anything else to
                ' the client in C_ID.
                If C_ID = "" Then
                    Save_Return()

                Else
                    Save_Return_Other_Client()

                End If

                ' save is set to 1 here whatever the save routine left in it, so FormClosing's
                ' save check no longer holds the form open.
                save = 1
                ' Only a committed save prints and opens the voucher; on failure the form stays
                ' open with the save buttons hidden.
                If Transaction_Failed = "0" Then

                    Print_Return()

                    'ByPass The form Closing MessageBox
                    Skip_Close_Confirmation = 1

                    ' The voucher is for the client the return was booked to: C_ID when set, else T_C_ID.
                    sql = " select id ,Name,Account_Balance, Mobile, MOF,Address, Fidelity_Discount from clients where ID=@ID"

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", If(C_ID = "", T_C_ID.Text, C_ID))
                    adp = New SqlDataAdapter(cmd)
                    Dim Statement As New DataTable

                    con.Open()

                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(Statement)

                    con.Close()

                    ' The client row is read after the commit, so Account_Balance already includes
                    ' the credit, and the voucher shows it both as the current balance and as the
                    ' balance before.
                    DG_Temp.DataSource = Statement

                    'OPEN CLIENTS STATEMENTS AND UPDATE AFTER RETURN DONE

                    Frm_Account_Client_Payment_Voucher.T_S_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.T_NAME.Text = DG_Temp.Item(1, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.T_Account.Text = DG_Temp.Item(2, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.T_Account_Before.Text = DG_Temp.Item(2, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.T_Mobile.Text = DG_Temp.Item(3, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.T_MOF.Text = DG_Temp.Item(4, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.T_Address.Text = DG_Temp.Item(5, 0).Value.ToString
                    Frm_Account_Client_Payment_Voucher.RECEIVER = "NEW"
                    Frm_Account_Client_Payment_Voucher.Show()

                    ' Skip_Close_Confirmation was set above, so this close goes through without
                    ' the prompt.
                    Me.Close()
                End If

            End If

        End If


    End Sub

    ''' <summary>
    ''' Clicking a return line opens the discount panel for it and records R_ID and OD_ID, which the
    ''' set-discount and cancel buttons use later.
    ''' </summary>
    Private Sub DG_Return_Details_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Return_Details.CellContentClick

        ' The last row is the blank entry row and opens nothing.
        If DG_Return_Details.SelectedRows(0).Index = DG_Return_Details.RowCount - 1 Then

        Else

            'FINAL PRICE IS THE NEW ITEM PRICE AFTER DISCOUNT
            R_ID = DG_Return_Details(7, DG_Return_Details.SelectedRows(0).Index).Value.ToString
            P_Discount.Visible = True

            ' Total_Price is set before the text boxes because their TextChanged handlers compute
            ' from it.
            Total_Price = DG_Return_Details(4, DG_Return_Details.SelectedRows(0).Index).Value.ToString
            T_Item_Discount.Text = DG_Return_Details(5, DG_Return_Details.SelectedRows(0).Index).Value.ToString
            ' The stored final price is written after the discount, so it replaces any price the
            ' discount's TextChanged handler derived.
            T_New_Price.Text = DG_Return_Details(6, DG_Return_Details.SelectedRows(0).Index).Value.ToString
            OD_ID = DG_Return_Details(9, DG_Return_Details.SelectedRows(0).Index).Value.ToString

        End If

    End Sub

    Private Sub B_Load_Supplier_Click(sender As Object, e As EventArgs) Handles BP_Load_Supplier.Click

        ' The receiver text tells Frm_LookUp which caller opened it.
        Frm_LookUp.T_Receiver.Text = "Order Return Other Client"

        Frm_LookUp.Show()

    End Sub

    ''' <summary>
    ''' Guards closing: a self-close after printing passes straight through; otherwise the user is
    ''' asked, and a form with booked lines that was never saved stays open.
    ''' </summary>
    Private Sub Frm_Operations_Return_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Prompt for Return before closing
        If Skip_Close_Confirmation = 1 Then

        Else
            ' Yes closes unless lines were booked and no save ran; No keeps the form open.
            If MessageBox.Show("Are you Sure you want to Close?", "Close Confirmaiton", MessageBoxButtons.YesNo) = DialogResult.Yes Then
                ' If Barcode list is empty, let closing pass if yes is clicked. 
                If save = 0 And Not DG_Return_Details.RowCount = 1 Then

                    LocalizedMsgBox("You need to save before you close")
                    e.Cancel = True

                End If

            Else
                e.Cancel = True
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds the connection and the warehouse list, then either opens a new return (next number,
    ''' bare header row, buffer of original lines) or, in print mode, reloads an existing one for
    ''' reprinting.
    ''' </summary>
    Private Sub Frm_Operations_Return_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        SwitchLanguage(Me, My.Forms.Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)

        con = New SqlConnection
        ' AppSettings.Get(0) is the value of the first key in appSettings, so the connection
        ' string has to remain the first entry there.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        Skip_Close_Confirmation = 0

        currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))

        CB_Warehouse.Text = ConfigurationManager.AppSettings.Get("Default Warehouse").ToString

        'Load CB_Warehouse Items
        If ConfigurationManager.AppSettings.Get("Inventory Warehouses") = "True" Then
            CB_Warehouse.Visible = True
            L_Warehouse.Visible = True
        Else
            CB_Warehouse.Visible = False
            L_Warehouse.Visible = False
        End If

        ' Only access rights 1, 2 and 4 may choose another warehouse; everyone else keeps the
        ' default from the settings.
        If Not Frm_Login.T_Access_Right.Text = "1" And
            Not Frm_Login.T_Access_Right.Text = "2" And
            Not Frm_Login.T_Access_Right.Text = "4" Then
            CB_Warehouse.Enabled = False
        Else
            CB_Warehouse.Enabled = True
        End If

        CB_Warehouse.Items.Clear()
        sql = " select Warehouse FROM Setup_warehouses  Order by Warehouse asc "
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim Warehouse As New DataTable

        con.Open()

        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Warehouse)

        con.Close()

        ' An empty Setup_warehouses table makes Rows(0) throw on the first pass; the empty Catch
        ' leaves the list empty and the default text in place.
        Try
            Dim iwdp As Short = 0
            Do
                CB_Warehouse.Items.Add(Warehouse.Rows(iwdp).ItemArray(0).ToString)
                iwdp += 1
            Loop Until iwdp = Warehouse.Rows.Count
        Catch

        End Try

        save = 0

        ' Outside print mode a new return starts at once, so even a return abandoned before saving
        ' leaves a header row in Order_Return with no total.
        If Not Receiver = "PRINT" Then

            T_Entry_Date.Text = Now
            'Identify The RETURN Number, the same numbering is used for all invoices
            sql = " select max(Return_number)  from Order_Return "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim Det As New DataTable

            con.Open()

            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Det)

            con.Close()

            DG_Temp.DataSource = Det
            ' A null maximum, when no returns exist yet, shows as an empty cell and is handled
            ' just below.
            T_Return_Number.Text = DG_Temp.Item(0, 0).Value.ToString

            Dim x As Integer = 0
            ' x records the empty-table case so the increment further down is skipped and the
            ' first return is number 1.
            If T_Return_Number.Text = "" Then
                x = 1
                T_Return_Number.Text = "1"
            End If

            ' Worked cases: no returns gives 1; a maximum of 1 goes to 2 through the ElseIf; a
            ' maximum of 7 with a total gives 8; a maximum of 7 with no total is taken as an
            ' unsaved return, so its header and lines are deleted and 7 is reused.
            If Not T_Return_Number.Text = "1" Then
                sql = " select total FROM Order_Return  where Return_Number=@Return_Number "

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
                adp = New SqlDataAdapter(cmd)
                Dim DET3 As New DataTable

                con.Open()

                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(DET3)

                con.Close()

                DG_DROP.DataSource = DET3
                ' Total is written only by the save routines' UPDATE, so an empty total marks a
                ' header that was never saved.
                If DG_DROP.Item(0, 0).Value.ToString = "" Then
                    'DELETE ANY INCOMPLETE ENTRIES
                    sql = " delete Order_Return where Return_Number=@Return_Number"

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
                    con.Open()

                    cmd.ExecuteNonQuery()

                    con.Close()

                    sql = " delete Order_Return_Details where Return_Number=@Return_Number"

                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
                    con.Open()

                    cmd.ExecuteNonQuery()

                    con.Close()

                Else
                    'RECALCULATE THE RETURN NUMBER
                    T_Return_Number.Text = CInt(T_Return_Number.Text) + 1

                End If

            ElseIf x = 0 Then
                'RECALCULATE THE RETURN NUMBER
                T_Return_Number.Text = CInt(T_Return_Number.Text) + 1

            End If


            ' The header starts with identifiers only; totals, taxes and the client are filled in
            ' later by the save routines, which find this row by its return number.
            sql = " Insert Into Order_Return ( Warehouse,Tenant, Return_number,Invoice_number,Entry_Date,Operation_Day,Operation_Day_Order_ID,Employee,shift_id) values (" &
    "@Warehouse," &
            "@Tenant," &
    "@Return_Number,@Invoice_Number," &
                "@Entry_Date ," &
    "@Operation_Day," &
    "@Operation_Day_Order_ID," &
    "@Employee,@Shift_ID)"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            cmd.Parameters.AddWithValue("@Tenant", Frm_Main.Tenant & "")
            cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
            cmd.Parameters.AddWithValue("@Invoice_Number", T_Invoice_Number.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
            con.Open()

            cmd.ExecuteNonQuery()

            con.Close()


            ' Loads the original order's returnable lines into DG_Buffer, the list the user
            ' returns from.
            load_Order_Charge_Details()
        Else
            B_Save_Close.Text = "Print Invoice Return"
            ' A reprint counts as saved, so closing does not demand a save; the existing lines and
            ' totals are reloaded for printing.
            save = 1

            load_Order_Return_Details()
            Load_Return_Sum()
            Trigger_Discount()

        End If

    End Sub
    ''' <summary>
    ''' Fills DG_Buffer with the lines of the order dated O_Date that still have Qty_R above 0:
    ''' stock lines joined to Stock for color, size and barcode, then other lines with blanks there
    ''' and their package fields. Both halves of the UNION ALL must keep the same column count and
    ''' order, because the buffer click reads cells by index.
    ''' </summary>
    Sub load_Order_Charge_Details()

        sql = " select o.ID,o.Description as [ITEM],PRICE ,Qty_R as [QTY Remaining],o.Qty as [QTY Original],TOTAL_PRICE as [TOTAL PRICE],Item_Discount,Final_Price,o.Category,TYPE,Item_ID,s.color,s.size,s.Barcode,'0' as [Package],'0' as [Number Of Sessions],
                        Link_Account, AC_ID, Account_Action, Action_Amount, Link_Stock, Service_Barcode,O.VAT_Percentage,O.VAT_AMOUNT
                    FROM Order_Details o , Stock S where O_Date=@O_Date and Qty_R >0 and s.id=o.item_id  and o.delete_flag='0' and type='STOCK'  Union all select o.ID,o.Description as [ITEM],PRICE ,Qty_R as [QTY Remaining],o.Qty as [QTY Original],TOTAL_PRICE as [TOTAL PRICE],Item_Discount,Final_Price,o.Category,TYPE,Item_ID,'','','',Predefined_Package,Number_Of_Sessions,
              Link_Account, AC_ID, Account_Action, Action_Amount, Link_Stock, Service_Barcode,O.VAT_Percentage,O.VAT_AMOUNT
            FROM Order_Details o  where O_Date=@O_Date and Qty_R >0   and o.delete_flag='0' and type <> 'STOCK' "


        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_Date", O_Date & "")
        adp = New SqlDataAdapter(cmd)
        Dim dbt As New DataTable

        con.Open()

        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dbt)

        con.Close()
        DG_Buffer.DataSource = dbt

        ' Grid indices run one above the select list: 1 is o.ID, 4 QTY Remaining, 10 TYPE, 11
        ' Item_ID, 14 Barcode, 17 to 22 the service link fields. Hidden here are the ID, Category,
        ' TYPE, Item_ID, Package and Number Of Sessions columns.
        DG_Buffer.Columns(1).Visible = False
        DG_Buffer.Columns(9).Visible = False
        DG_Buffer.Columns(10).Visible = False
        DG_Buffer.Columns(11).Visible = False
        DG_Buffer.Columns(15).Visible = False
        DG_Buffer.Columns(16).Visible = False

    End Sub
    ''' <summary>
    ''' Rebinds DG_Return_Details to the undeleted lines of return T_Return_Number in ID order,
    ''' rebuilds T_Subtotal and T_Total_VAT from them, then applies the return-wide discount through
    ''' Trigger_Discount.
    ''' </summary>
    Sub load_Order_Return_Details()

        sql = " select ord.DESCRIPTION,ord.PRICE,ord.Qty,ord.TOTAL_PRICE,ord.ITEM_DISCOUNT 
                ,ord.FINAL_PRICE,ord.ID,ord.Barcode,ord.OD_ID,Item_id,Type,VAT_Percentage,VAT_Amount as [VAT_Amount] 
            from Order_Return_Details ORD  where ord.Return_Number =@Return_Number 
                and delete_Flag='0' order by ord.ID asc"


        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DET As New DataTable

        con.Open()

        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DET)

        con.Close()

        DG_Return_Details.DataSource = DET
        ' As in the buffer, indices sit one above the select list: 6 is FINAL_PRICE, 7 ID, 9
        ' OD_ID, 10 Item_id, 11 Type, 12 VAT_Percentage, 13 VAT_Amount.
        DG_Return_Details.Columns(7).Visible = False
        DG_Return_Details.Columns(9).Visible = False
        DG_Return_Details.Columns(10).Visible = False
        DG_Return_Details.Columns(11).Visible = False

        'CALCULATING THE SUBTOTAL AND THE TOTAL AFTER THE ADDITION OF EACH ITEM TO THE BASKET/DATAGRIDVIEW/TEMP TABLE
        Try
            Dim i As Integer = 0
            T_Subtotal.Text = 0
            T_Total_VAT.Text = "0"
            ' The loop stops before the blank entry row: lines of 20 and 30 with VAT of 2 and 3
            ' give 50 and 5. With no lines it reads past the data, the empty Catch ends it, and
            ' both totals stay 0.
            Do

                T_Subtotal.Text = CDbl(T_Subtotal.Text) + CDbl(DG_Return_Details.Item(6, i).Value.ToString())
                T_Total_VAT.Text = CDbl(T_Total_VAT.Text) + CDbl(DG_Return_Details.Item(13, i).Value.ToString())
                i = i + 1
            Loop Until i = DG_Return_Details.RowCount - 1
        Catch
        End Try

        ' Only the subtotal is rounded here; Trigger_Discount rounds the VAT.
        T_Subtotal.Text = Math.Round(CDbl(T_Subtotal.Text), 2)

        Trigger_Discount()

    End Sub
    ''' <summary>
    ''' Has an empty body, so calls to it after each reload change nothing; the totals come from
    ''' load_Order_Return_Details.
    ''' </summary>
    Sub Load_Return_Sum()

    End Sub
    ''' <summary>
    ''' Turns T_Subtotal into T_Total and scales T_Total_VAT by the same percentage from T_Discount,
    ''' rounding both to 2 places: subtotal 200, VAT 20 and a discount of 10 give 180 and 18.
    ''' T_Discount blocks typing, so it holds only what code puts there, and blank means no
    ''' discount.
    ''' </summary>
    Sub Trigger_Discount()

        If T_Discount.Text = "" Then
            T_Total.Text = T_Subtotal.Text
            T_Total_VAT.Text = Math.Round(CDbl(T_Total_VAT.Text), 2)
        Else
            T_Total.Text = (T_Subtotal.Text) - ((T_Subtotal.Text) * 0.01 * CDbl(T_Discount.Text))
            T_Total.Text = Math.Round(CDbl(T_Total.Text), 2)
            T_Total_VAT.Text = T_Total_VAT.Text - (T_Total_VAT.Text * 0.01 * CDbl(T_Discount.Text))
            T_Total_VAT.Text = Math.Round(CDbl(T_Total_VAT.Text), 2)
        End If

    End Sub

    ''' <summary>
    ''' Closing goes through FormClosing, which may ask for confirmation or keep the form open.
    ''' </summary>
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click

        Me.Close()

    End Sub

    ''' <summary>
    ''' Every key is swallowed, so T_Discount cannot be edited from the keyboard.
    ''' </summary>
    Private Sub T_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Discount.KeyPress

        e.Handled = True

    End Sub

    'Allow Inserting only to the BUFFER with positve integer Values (No negatives). If Qty is empty then it is auto set to "1", and a Qty of 0 is refused.

    Private Sub DG_Buffer_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Buffer.CellContentClick

        ' The last row is the blank entry row and books nothing.
        If DG_Buffer.SelectedRows(0).Index = DG_Buffer.RowCount - 1 Then

        Else

            ' A blank quantity becomes 1 here, so the check below refuses only a quantity of zero.
            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If

            ' Val reads only the leading number, so "0", "0.0" and "." all count as zero and are
            ' refused.
            If Val(T_Item_Qty.Text) = 0 Then
                LocalizedMsgBox("Return Qty is Mandatory")
            Else

                ' In print mode a click books nothing.
                If Not Receiver = "PRINT" Then

                    Qty = T_Item_Qty.Text

                    ' Column 4 is QTY Remaining: 3 remaining and a return of 2 leave 1 and are
                    ' accepted, while a return of 4 leaves -1 and is refused.
                    Qty_Stock = DG_Buffer.Item(4, DG_Buffer.SelectedRows(0).Index).Value.ToString

                    Qty_Stock = Qty_Stock - Qty

                    If Qty_Stock >= 0 Then

                        ' The stock or service side effects are written before the return line
                        ' itself, each on its own open and close with no transaction, so steps
                        ' that finished stay written if a later one throws.
                        If DG_Buffer.Item(10, DG_Buffer.SelectedRows(0).Index).Value.ToString() = "STOCK" Then
                            T_S_ID.Text = DG_Buffer.Item(11, DG_Buffer.SelectedRows(0).Index).Value.ToString()
                            ' The increment is done in SQL, so it adds to whatever the row holds
                            ' at that moment.
                            sql = " Update Stock set Qty = Qty + @Qty where ID = @ID"

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Qty", CDbl(Qty))
                            cmd.Parameters.AddWithValue("@ID", T_S_ID.Text)
                            con.Open()

                            cmd.ExecuteNonQuery()

                            con.Close()

                            sql = " select Barcode,Description,Category,Warehouse,
                        Expiry_Flag,Expiry_Date,CT_ID
                    from Stock where ID =@ID "

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@ID", T_S_ID.Text)
                            adp = New SqlDataAdapter(cmd)
                            Dim DET2 As New DataTable

                            con.Open()

                            adp.SelectCommand.ExecuteNonQuery()
                            adp.Fill(DET2)

                            con.Close()

                            Dim s_Barcode As String
                            Dim s_Description As String
                            Dim s_Category As String
                            Dim s_Warehouse As String
                            Dim Stock_Expiry_Flag As String
                            Dim Stock_Expiry_Date As String
                            Dim s_CT_ID As String

                            s_Barcode = DET2.Rows(0).ItemArray(0).ToString
                            s_Description = DET2.Rows(0).ItemArray(1).ToString
                            s_Category = DET2.Rows(0).ItemArray(2).ToString
                            s_Warehouse = DET2.Rows(0)("Warehouse").ToString
                            Stock_Expiry_Flag = DET2.Rows(0)("Expiry_Flag").ToString.Trim
                            Stock_Expiry_Date = DET2.Rows(0)("Expiry_Date").ToString
                            s_CT_ID = DET2.Rows(0)("CT_ID").ToString


                            ' Runs only for stock rows with Expiry_Flag "1", and passes that row's
                            ' own Expiry_Date and Warehouse rather than the warehouse chosen in
                            ' the combo.
                            If Stock_Expiry_Flag = "1" Then
                                Cls_Stock_Expiry_Update.FnStockExpiryRefresh(s_Barcode, Qty, Stock_Expiry_Date, s_Warehouse, "Add", "Sales Return")
                            End If

                            If s_CT_ID = "" Then
                                s_CT_ID = "0"
                            End If

                            sql = "Insert into Stock_Trace(CT_ID,Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@CT_ID,@Barcode,@Description,@Category,@Qty,@Entry_Date,@Last_Modified,@User ,'Sales Return',@Client)"

                            cmd = New SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@CT_ID", s_CT_ID)
                            cmd.Parameters.AddWithValue("@Barcode", s_Barcode)
                            cmd.Parameters.AddWithValue("@Description", s_Description)
                            cmd.Parameters.AddWithValue("@Category", s_Category)
                            ' The trace records the typed quantity as positive; cancelling the
                            ' line later traces the same amount with a minus sign.
                            cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                            cmd.Parameters.AddWithValue("@Client", T_Client.Text)
                            con.Open()

                            cmd.ExecuteNonQuery()

                            con.Close()

                        ElseIf DG_Buffer.Item(10, DG_Buffer.SelectedRows(0).Index).Value.ToString() = "SERVICE" Then

                            Dim Link_Account, AC_ID, Account_Action, Action_Amount, Link_Stock, Service_Barcode As String
                            ' The link settings come from the original order line's columns
                            ' carried in DG_Buffer at indices 17 to 22.
                            Link_Account = DG_Buffer.Item(17, DG_Buffer.SelectedRows(0).Index).Value.ToString.Trim
                            AC_ID = DG_Buffer.Item(18, DG_Buffer.SelectedRows(0).Index).Value.ToString.Trim
                            Account_Action = DG_Buffer.Item(19, DG_Buffer.SelectedRows(0).Index).Value.ToString.Trim
                            Action_Amount = DG_Buffer.Item(20, DG_Buffer.SelectedRows(0).Index).Value.ToString.Trim
                            Link_Stock = DG_Buffer.Item(21, DG_Buffer.SelectedRows(0).Index).Value.ToString.Trim
                            Service_Barcode = DG_Buffer.Item(22, DG_Buffer.SelectedRows(0).Index).Value.ToString.Trim

                            'If account is used which equals the one just deleted
                            If Link_Account = "1" Then

                                sql = "Select Balance from Setup_Accounts_Services where ID=@ID "

                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@ID", AC_ID)
                                adp = New SqlDataAdapter(cmd)
                                Dim det1 As New DataTable

                                con.Open()
                                adp.SelectCommand.ExecuteNonQuery()
                                adp.Fill(det1)

                                con.Close()

                                If T_Item_Qty.Text = "" Then
                                    T_Item_Qty.Text = "1"
                                End If

                                Dim Service_Main_Balance = det1.Rows(0).ItemArray(0).ToString

                                ' Action_Amount becomes the per-unit amount times the quantity: 5
                                ' per unit on 3 returned gives 15.
                                Action_Amount = Action_Amount * T_Item_Qty.Text

                                ' Booking applies each action in reverse: a Deduct service gets
                                ' the amount added to its balance (100 + 15 = 115) and an Add
                                ' service has it taken off (100 - 15 = 85), both logged as a
                                ' Debit; the cancel button undoes these.
                                If Account_Action = "Deduct" Then
                                    Dim Balance_After = CDbl(Service_Main_Balance) + CDbl(Action_Amount)

                                    sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                                    cmd = New SqlCommand(sql, con)
                                    cmd.Parameters.AddWithValue("@Balance", CStr(Balance_After))
                                    cmd.Parameters.AddWithValue("@ID", AC_ID)
                                    con.Open()
                                    cmd.ExecuteNonQuery()
                                    con.Close()

                                    sql = " Insert Into Service_Account_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Deduct (Sales Return)',@A_ID,@C_ID,@R_ID,'3')"

                                    cmd = New SqlCommand(sql, con)
                                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                                    cmd.Parameters.AddWithValue("@Debit", Action_Amount)
                                    cmd.Parameters.AddWithValue("@Balance_Before", Service_Main_Balance)
                                    cmd.Parameters.AddWithValue("@Balance_After", CStr(Balance_After))
                                    cmd.Parameters.AddWithValue("@A_ID", AC_ID)
                                    cmd.Parameters.AddWithValue("@C_ID", T_C_ID.Text)
                                    cmd.Parameters.AddWithValue("@R_ID", T_Return_Number.Text)
                                    con.Open()
                                    cmd.ExecuteNonQuery()
                                    con.Close()

                                ElseIf Account_Action = "Add" Then

                                    Dim Balance_After = Service_Main_Balance - Action_Amount

                                    sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                                    cmd = New SqlCommand(sql, con)
                                    cmd.Parameters.AddWithValue("@Balance", CStr(Balance_After))
                                    cmd.Parameters.AddWithValue("@ID", AC_ID)
                                    con.Open()
                                    cmd.ExecuteNonQuery()
                                    con.Close()

                                    sql = " Insert Into Service_Account_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'Add (Sales Return)',@A_ID,@C_ID,@R_ID,'3')"

                                    cmd = New SqlCommand(sql, con)
                                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                                    cmd.Parameters.AddWithValue("@Debit", Action_Amount)
                                    cmd.Parameters.AddWithValue("@Balance_Before", Service_Main_Balance)
                                    cmd.Parameters.AddWithValue("@Balance_After", CStr(Balance_After))
                                    cmd.Parameters.AddWithValue("@A_ID", AC_ID)
                                    cmd.Parameters.AddWithValue("@C_ID", T_C_ID.Text)
                                    cmd.Parameters.AddWithValue("@R_ID", T_Return_Number.Text)
                                    con.Open()
                                    cmd.ExecuteNonQuery()
                                    con.Close()

                                End If

                            End If

                            ' Linked stock is found by Service_Barcode among undeleted rows, and
                            ' the new level is written as an absolute value: 4 in stock plus 1
                            ' returned gives 5.
                            If Link_Stock = "1" Then
                                sql = " select Barcode,Description,Category,qty,ct_ID from stock where Barcode =@Barcode and delete_flag='0' "

                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Barcode", Service_Barcode)
                                adp = New SqlDataAdapter(cmd)
                                Dim det2 As New DataTable

                                con.Open()
                                adp.SelectCommand.ExecuteNonQuery()
                                adp.Fill(det2)
                                con.Close()

                                Dim s_qty, s_Barcode, s_Description, s_Category, s_CT_ID As String
                                s_Barcode = det2.Rows(0).ItemArray(0).ToString
                                s_Description = det2.Rows(0).ItemArray(1).ToString
                                s_Category = det2.Rows(0).ItemArray(2).ToString
                                s_CT_ID = det2.Rows(0).ItemArray(4).ToString

                                If T_Item_Qty.Text = "" Then
                                    T_Item_Qty.Text = "1"
                                End If
                                s_qty = det2.Rows(0).ItemArray(3).ToString
                                s_qty = CDbl(s_qty) + CDbl(T_Item_Qty.Text)
                                sql = " Update Stock set qty= @Qty where Barcode =@Barcode and delete_flag='0' "

                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@Qty", s_qty)
                                cmd.Parameters.AddWithValue("@Barcode", Service_Barcode)
                                con.Open()
                                cmd.ExecuteNonQuery()
                                con.Close()

                                sql = "Insert into Stock_Trace(CT_ID,Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@CT_ID,@Barcode,@Description,@Category,@Qty,@Entry_Date,@Last_Modified,@User ,'Sales Return',@Client)"

                                cmd = New SqlCommand(sql, con)
                                cmd.Parameters.AddWithValue("@CT_ID", s_CT_ID)
                                cmd.Parameters.AddWithValue("@Barcode", s_Barcode)
                                cmd.Parameters.AddWithValue("@Description", s_Description)
                                cmd.Parameters.AddWithValue("@Category", s_Category)
                                cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                                cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                                cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                                cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                                cmd.Parameters.AddWithValue("@Client", T_Client.Text)
                                con.Open()
                                cmd.ExecuteNonQuery()
                                con.Close()

                            End If
                        End If

                        ' From here the return line itself is built, for stock and service lines
                        ' alike.
                        Type = DG_Buffer.Item(10, DG_Buffer.SelectedRows(0).Index).Value.ToString()
                        Item_ID = DG_Buffer.Item(11, DG_Buffer.SelectedRows(0).Index).Value.ToString()

                        ' Price times quantity, less the original line's discount: 12.5 on 2
                        ' returned gives 25, and a discount of 20 percent leaves a Final_Price of
                        ' 20.
                        Total_Price = DG_Buffer.Item(3, DG_Buffer.SelectedRows(0).Index).Value.ToString() * Qty
                        Item_Discount = DG_Buffer.Item(7, DG_Buffer.SelectedRows(0).Index).Value.ToString()

                        Category = DG_Buffer.Item(9, DG_Buffer.SelectedRows(0).Index).Value.ToString()
                        Type = DG_Buffer.Item(10, DG_Buffer.SelectedRows(0).Index).Value.ToString()

                        Final_Price = Total_Price - (Total_Price * 0.01 * Item_Discount)

                        ' A zero final price, as on a fully discounted line, is stored as 0.01;
                        ' the test compares text, so only "0" and "0.00" match.
                        If Final_Price = "0" Or Final_Price = "0.00" Then
                            Final_Price = "0.01"
                        End If


                        T_ID.Text = DG_Buffer.Item(1, DG_Buffer.SelectedRows(0).Index).Value.ToString()
                        Barcode = DG_Buffer.Item(14, DG_Buffer.SelectedRows(0).Index).Value.ToString()

                        ' T_S_ID is set only on the stock branch; a blank value is stored as 0.
                        If T_S_ID.Text = "" Then
                            T_S_ID.Text = "0"
                        End If

                        ' VAT_Percentage is read by column name, so this lookup does not depend on
                        ' the index offset used elsewhere.
                        Dim VAT_Percentage As String = DG_Buffer.Item("VAT_Percentage", DG_Buffer.SelectedRows(0).Index).Value.ToString().Trim
                        Dim VAT_Amount As String

                        If Not Frm_Main.Prices_TTC_Flag.Trim = "1" Then
                            VAT_Amount = VAT_Percentage * 0.01 * Final_Price
                        Else
                            VAT_Amount = Final_Price - (Final_Price / (1 + (VAT_Percentage * 0.01)))
                        End If
                        ' Final_Price and VAT_Amount are strings, and a very small Double converts
                        ' to exponent form such as 1E-05; such values are stored as 0 instead.
                        If Final_Price.Contains("E") Then
                            Final_Price = "0"
                        End If
                        If VAT_Amount.Contains("E") Then
                            VAT_Amount = "0"
                        End If


                        ' OD_ID records the original Order_Details line (T_ID), which the cancel
                        ' button later uses to restore Qty_r and to find the service links.
                        sql = " Insert Into Order_Return_Details (VAT_Percentage,VAT_Amount,Warehouse,Delete_Flag,Tenant, Category,Barcode,Counter,S_ID,
                        Comission,Return_Number,Invoice_number,Entry_Date,Description,Price,Qty,
                            Total_Price,Item_Discount,Final_Price,Type,Item_ID,Operation_Day,
                            Operation_Day_Order_ID,shift_id,Employee,od_id) values (@VAT_Percentage,@VAT_Amount,@Warehouse,'0',@Tenant,@Category,@Barcode,
                              @Counter,@S_ID,@Comission,@Return_Number,@Invoice_Number,@Entry_Date,@Description,@Price, @Qty,@Total_Price,@Item_Discount,
                              @Final_Price,@Type,@Item_ID 
                            ,@Operation_Day,
                            @Operation_Day_Order_ID,
                            @Shift_ID,@Employee,
                            @OD_ID)"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@VAT_Percentage", VAT_Percentage)
                        cmd.Parameters.AddWithValue("@VAT_Amount", VAT_Amount)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@Tenant", Frm_Main.Tenant & "")
                        cmd.Parameters.AddWithValue("@Category", Category)
                        cmd.Parameters.AddWithValue("@Barcode", Barcode)
                        cmd.Parameters.AddWithValue("@Counter", Frm_Main.Counter & "")
                        cmd.Parameters.AddWithValue("@S_ID", T_S_ID.Text)
                        cmd.Parameters.AddWithValue("@Comission", Comission & "")
                        cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
                        cmd.Parameters.AddWithValue("@Invoice_Number", T_Invoice_Number.Text)
                        cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
                        cmd.Parameters.AddWithValue("@Description", DG_Buffer.Item(2, DG_Buffer.SelectedRows(0).Index).Value.ToString())
                        cmd.Parameters.AddWithValue("@Price", DG_Buffer.Item(3, DG_Buffer.SelectedRows(0).Index).Value.ToString())
                        cmd.Parameters.AddWithValue("@Qty", Qty)
                        cmd.Parameters.AddWithValue("@Total_Price", Total_Price)
                        cmd.Parameters.AddWithValue("@Item_Discount", Item_Discount)
                        cmd.Parameters.AddWithValue("@Final_Price", Final_Price)
                        cmd.Parameters.AddWithValue("@Type", Type)
                        cmd.Parameters.AddWithValue("@Item_ID", Item_ID)
                        cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
                        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
                        cmd.Parameters.AddWithValue("@Shift_ID", Frm_Main.T_Shift_ID.Text)
                        cmd.Parameters.AddWithValue("@Employee", Frm_Login.T_USER.Text)
                        cmd.Parameters.AddWithValue("@OD_ID", T_ID.Text)
                        con.Open()

                        cmd.ExecuteNonQuery()

                        con.Close()

                        'REDUCE THE QTY OF THE FORMER SALE

                        sql = " Update Order_Details set Qty_r = Qty_r -@Qty
                    where  id =@ID"

                        ' Lowering Qty_r caps later returns of this line at what remains; at 0 the
                        ' line leaves DG_Buffer on the next reload.
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Qty", Qty)
                        cmd.Parameters.AddWithValue("@ID", T_ID.Text)
                        con.Open()

                        cmd.ExecuteNonQuery()

                        con.Close()

                        'UPDATE PACKAGE MANAGEMENT TO REFLECT THE CHANGE
                        sql = " Update Package_Management set Delete_Flag = '1',
Delete_Date=@Delete_Date,delete_User=@User  
where  OD_ID =@OD_ID and Consumed_Flag='0' "
                        ' Every unconsumed package row of the original line is soft-deleted,
                        ' whatever quantity was returned; consumed rows stay as they are.
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                        cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper)
                        cmd.Parameters.AddWithValue("@OD_ID", T_ID.Text)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                    Else
                        ' A refused quantity writes nothing, but the field is still cleared and
                        ' the grids reloaded below.
                        Cls_Other_Functions.LocalizedMsgBox("Requested Qty can't be refunded, check if the Qty is greater than the qty sold")

                    End If

                    T_Item_Qty.Clear()
                    T_Item_Qty.Focus()

                    load_Order_Charge_Details()
                    load_Order_Return_Details()
                    Load_Return_Sum()

                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Save-and-close button: saves the return (in print mode only computes taxes), prints it, then
    ''' closes without the prompt.
    ''' </summary>
    Private Sub B_Save_Close_Click(sender As Object, e As EventArgs) Handles B_Save_Close.Click


        ' RowCount 1 is the blank entry row alone, so both counts mean an empty return.
        If DG_Return_Details.RowCount = 1 Or DG_Return_Details.RowCount = 0 Then

            LocalizedMsgBox("There are no Returned items!")

        Else

            ' Hide the save buttons
            B_Save_Close.Visible = False
            B_Save_Refund.Visible = False
            B_Save_Sale_Order.Visible = False

            ' Print mode computes the tax totals Print_Return reads and prints; nothing is saved.
            If Receiver = "PRINT" Then

                Total_Excise_Tax = "0"
                Total_State_Tax = CDbl(T_Total_VAT.Text)
                Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
                Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)

                Print_Return()

                'ByPass The form Closing MessageBox
                Skip_Close_Confirmation = 1
                Me.Close()

            Else

                If DG_Return_Details.RowCount = 1 Then
                    LocalizedMsgBox("There are no Returned items!")
                    Exit Sub
                End If

                If C_ID = "" Then
                    Save_Return()

                Else
                    Save_Return_Other_Client()

                End If

                save = 1
                ' On a failed save the form stays open; the save routine has already shown the
                ' failure message.
                If Transaction_Failed = "0" Then

                    Print_Return()

                    'ByPass The form Closing MessageBox
                    Skip_Close_Confirmation = 1

                    Me.Close()

                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Books the return to the client in T_C_ID in one transaction: fills the Order_Return header
    ''' with totals and taxes, adds an INV RETURN credit to Client_Statement and lowers the client's
    ''' Account_Balance by the after-tax total. On failure it rolls back, sets Transaction_Failed to
    ''' "1" and save to 0; callers print only while Transaction_Failed stays "0".
    ''' </summary>
    Sub Save_Return()

        Try
            'Make sure the connection is closed before we start this transaction
            If con.State = ConnectionState.Open Then con.Close()

            ' A new transaction is begun for every save, and each command below sets
            ' cmd.Transaction, as SqlClient requires while a local transaction is pending on the
            ' connection.
            con.Open()
            transaction = con.BeginTransaction()

            Transaction_Failed = "0"
            save = 1

            Total_Excise_Tax = "0"
            ' State tax is the summed line VAT after the return discount, excise is always "0",
            ' and additional tax is Frm_Main.Additional_Tax percent of T_Total.
            Total_State_Tax = CDbl(T_Total_VAT.Text)
            Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
            Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)

            ' The header inserted at load is found by return number; writing Total here is what
            ' stops Load from taking this return for an unsaved one.
            sql = "Update Order_Return set State_Tax =@State_Tax, Excise_Tax =@Excise_Tax, Additional_Tax =@Additional_Tax, Total_After_Tax =@Total_After_Tax, Subtotal=" &
                   "@Subtotal,discount=" &
                 "@Discount,Total=" &
                 "@Total,c_ID=" &
                 "@C_ID,Invoice_Text=" &
                 "@Invoice_Text where return_number=@Return_Number"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@State_Tax", Total_State_Tax)
            cmd.Parameters.AddWithValue("@Excise_Tax", Total_Excise_Tax)
            cmd.Parameters.AddWithValue("@Additional_Tax", Total_Additional_Tax)
            cmd.Parameters.AddWithValue("@Total_After_Tax", Total_After_Tax)
            cmd.Parameters.AddWithValue("@Subtotal", T_Subtotal.Text)
            cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
            cmd.Parameters.AddWithValue("@Total", T_Total.Text)
            cmd.Parameters.AddWithValue("@C_ID", T_C_ID.Text)
            cmd.Parameters.AddWithValue("@Invoice_Text", T_Invoice_Text.Text)
            cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' The client is credited the after-tax figure written above, as in
            ' Save_Return_Other_Client, and Print_Return, called after this sub, prints it. A
            ' balance of 500 before and a credit of 180 leave 320 after.
            T_Balance_After.Text = T_Balance_Before.Text - Total_After_Tax

            ' CInt rounds, and non-numeric text makes it throw, which rolls the save back. A
            ' positive balance before, such as 500, adds Negative_Balance_Flag '1' to the
            ' statement row; 0 or less leaves that column out.
            If CInt(T_Balance_Before.Text) > 0 Then
                sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority,Negative_Balance_Flag) values (@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'INV RETURN',@C_ID,@R_ID,'5','1')"
            Else
                sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'INV RETURN',@C_ID,@R_ID,'5')"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Credit", Total_After_Tax)
            cmd.Parameters.AddWithValue("@Balance_Before", T_Balance_Before.Text)
            cmd.Parameters.AddWithValue("@Balance_After", T_Balance_After.Text)
            cmd.Parameters.AddWithValue("@C_ID", T_C_ID.Text)
            cmd.Parameters.AddWithValue("@R_ID", T_Return_Number.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' Account_Balance is lowered in SQL from its stored value by the same after-tax amount
            ' written as the statement credit.
            sql = " Update clients set Last_Transaction_Date=@Last_Transaction_Date,Account_Balance = Account_Balance -@Amount where ID=@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Last_Transaction_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Amount", CDbl(Total_After_Tax))
            cmd.Parameters.AddWithValue("@ID", T_C_ID.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            transaction.Commit()
        Catch ex As Exception
            If Not transaction Is Nothing Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            save = "0"
            LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Same transaction as Save_Return, but the header, statement row and balance change go to the
    ''' client in C_ID, and the statement row never carries Negative_Balance_Flag.
    ''' </summary>
    Sub Save_Return_Other_Client()

        Try
            'Make sure the connection is closed before we start this transaction
            If con.State = ConnectionState.Open Then con.Close()

            con.Open()
            transaction = con.BeginTransaction()

            Transaction_Failed = "0"
            save = 1

            Total_Excise_Tax = "0"
            Total_State_Tax = CDbl(T_Total_VAT.Text)
            Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
            Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)

            sql = "Update Order_Return set State_Tax =@State_Tax, Excise_Tax =@Excise_Tax, Additional_Tax =@Additional_Tax, Total_After_Tax =@Total_After_Tax, Subtotal=" &
                   "@Subtotal,discount=" &
                 "@Discount,Total=" &
                 "@Total,c_ID=" &
                 "@C_ID,Invoice_Text=" &
                 "@Invoice_Text where return_number=@Return_Number"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@State_Tax", Total_State_Tax)
            cmd.Parameters.AddWithValue("@Excise_Tax", Total_Excise_Tax)
            cmd.Parameters.AddWithValue("@Additional_Tax", Total_Additional_Tax)
            cmd.Parameters.AddWithValue("@Total_After_Tax", Total_After_Tax)
            cmd.Parameters.AddWithValue("@Subtotal", T_Subtotal.Text)
            cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
            cmd.Parameters.AddWithValue("@Total", T_Total.Text)
            ' C_ID replaces T_C_ID in the header, so the return is recorded against the other
            ' client.
            cmd.Parameters.AddWithValue("@C_ID", C_ID)
            cmd.Parameters.AddWithValue("@Invoice_Text", T_Invoice_Text.Text)
            cmd.Parameters.AddWithValue("@Return_Number", T_Return_Number.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' As in Save_Return, the other client is credited the after-tax amount and the
            ' receipt prints it. Example: total 180, VAT 18 and an additional tax of 2 percent
            ' credit 180 + 18 + 3.6 = 201.6.
            T_Balance_After.Text = T_Balance_Before.Text - Total_After_Tax

            sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Entry_Date,'0',@Credit,@Balance_Before,@Balance_After,'INV RETURN',@C_ID,@R_ID,'5')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Credit", Total_After_Tax)
            cmd.Parameters.AddWithValue("@Balance_Before", T_Balance_Before.Text)
            cmd.Parameters.AddWithValue("@Balance_After", T_Balance_After.Text)
            cmd.Parameters.AddWithValue("@C_ID", C_ID)
            cmd.Parameters.AddWithValue("@R_ID", T_Return_Number.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            sql = " Update clients set Last_Transaction_Date=@Last_Transaction_Date,Account_Balance = Account_Balance -@Amount where ID=@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Last_Transaction_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Amount", CDbl(Total_After_Tax))
            cmd.Parameters.AddWithValue("@ID", C_ID)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            transaction.Commit()
        Catch ex As Exception
            If Not transaction Is Nothing Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            save = "0"
            LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Refills the receipt tables Z_Receipt and Z_Receipt_Details with this return, then shows
    ''' Frm_Print_Return. The tax totals must already be set by a save routine or a print-mode
    ''' button, since the header row is built from them.
    ''' </summary>
    Public Sub Print_Return()

        'emptying the table to be printed
        sql = "truncate table Z_Receipt"


        ' Both tables are emptied first so they hold just this receipt; the truncates run outside
        ' any transaction.
        cmd = New SqlCommand(sql, con)
        con.Open()

        cmd.ExecuteNonQuery()

        con.Close()


        sql = "truncate table Z_Receipt_Details"

        cmd = New SqlCommand(sql, con)
        con.Open()

        cmd.ExecuteNonQuery()

        con.Close()

        ' Total tax is the sum of the three taxes: 15 state, 6 additional and 0 excise give 21.
        Dim tx As String = CDbl(Total_State_Tax) + CDbl(Total_Additional_Tax) + CDbl(Total_Excise_Tax)
        Dim Total_After_Tax_With_LBP = CDbl(Total_After_Tax) * (Frm_Main.LBP_RATE_SELL)

        ' With no client ID (blank or "0") the Client column gets an empty string instead of
        ' T_Client.
        If T_C_ID.Text = "" Or T_C_ID.Text = "0" Then
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd) values  " &
                "(@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,''," &
                  "@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD)"

        Else
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd) values  " &
                "(@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,@Client," &
                  "@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD)"

        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_Return_Number.Text)
        cmd.Parameters.AddWithValue("@O_Date", T_Entry_Date.Text)
        cmd.Parameters.AddWithValue("@Subtotal", T_Subtotal.Text)
        cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
        cmd.Parameters.AddWithValue("@Total", T_Total.Text)
        cmd.Parameters.AddWithValue("@I_ID", T_Invoice_Number.Text)
        cmd.Parameters.AddWithValue("@Client", T_Client.Text)
        cmd.Parameters.AddWithValue("@State_Tax", Total_State_Tax)
        cmd.Parameters.AddWithValue("@Excise_Tax", Total_Excise_Tax)
        cmd.Parameters.AddWithValue("@Additional_Tax", Total_Additional_Tax)
        cmd.Parameters.AddWithValue("@Total_After_Tax", Total_After_Tax)
        cmd.Parameters.AddWithValue("@Total_Tax", tx)
        cmd.Parameters.AddWithValue("@Total_USD", CStr(Total_After_Tax_With_LBP))
        con.Open()

        cmd.ExecuteNonQuery()

        con.Close()
        Try
            Dim il As Short = 0
            ' Lines up to the blank entry row are copied in grid order; with no lines the first
            ' read fails and the Catch skips the details, as in load_Order_Return_Details.
            Do
                ' Replace removes ".00" from the text, so 15.00 prints as 15.
                Dim p1 As String = DG_Return_Details.Item(2, il).Value.ToString.Replace(".00", "")
                Dim p2 As String = DG_Return_Details.Item(4, il).Value.ToString.Replace(".00", "")
                Dim p3 As String = DG_Return_Details.Item(6, il).Value.ToString.Replace(".00", "")
                sql = "insert into Z_Receipt_Details ( DESCRIPTION,PRICE,Qty,TOTAL_PRICE,ITEM_DISCOUNT ,FINAL_PRICE) values (" &
                "@Description,@Price,@Qty,@Total_Price,@Item_Discount,@Final_Price)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Description", DG_Return_Details.Item(1, il).Value.ToString())
                cmd.Parameters.AddWithValue("@Price", p1)
                cmd.Parameters.AddWithValue("@Qty", DG_Return_Details.Item(3, il).Value.ToString())
                cmd.Parameters.AddWithValue("@Total_Price", p2)
                cmd.Parameters.AddWithValue("@Item_Discount", DG_Return_Details.Item(5, il).Value.ToString())
                cmd.Parameters.AddWithValue("@Final_Price", p3)
                con.Open()

                cmd.ExecuteNonQuery()

                con.Close()

                il = il + 1
            Loop Until il = DG_Return_Details.Rows.Count - 1
        Catch

        End Try

        Frm_Print_Return.Show()

    End Sub

    ''' <summary>
    ''' Allows digits, backspace and a decimal point in the quantity box.
    ''' </summary>
    Private Sub T_Item_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Qty.KeyPress

        ' Key 8 is backspace and 46 the decimal point; a second point is refused, so "2." accepts
        ' no further dot, and every other key is swallowed.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Item_Qty.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' T_Total and T_Subtotal swallow every key, so they change only through code.
    ''' </summary>
    Private Sub T_Total_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Total.KeyPress

        e.Handled = True

    End Sub

    Private Sub T_Subtotal_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Subtotal.KeyPress

        e.Handled = True

    End Sub

    ''' <summary>
    ''' Saves and prints like the other save buttons, then opens Frm_Operations_New as a new order
    ''' for the same client with Order_Return_Flag "1".
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles B_Save_Sale_Order.Click

        If DG_Return_Details.RowCount = 1 Or DG_Return_Details.RowCount = 0 Then

            LocalizedMsgBox("There are no Returned items!")

        Else

            ' Hide the save buttons
            B_Save_Close.Visible = False
            B_Save_Refund.Visible = False
            B_Save_Sale_Order.Visible = False

            If Receiver = "PRINT" Then

                Total_Excise_Tax = "0"
                ' Unlike the other two buttons, print mode here takes state tax as
                ' Frm_Main.State_Tax percent of T_Total instead of T_Total_VAT: a total of 180 at
                ' 11 percent gives 19.8.
                Total_State_Tax = T_Total.Text * Frm_Main.State_Tax * 0.01
                Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
                Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)

                Print_Return()

                'ByPass The form Closing MessageBox
                Skip_Close_Confirmation = 1
                Me.Close()

            Else

                If DG_Return_Details.RowCount = 1 Then
                    LocalizedMsgBox("There are no Returned items!")
                Else

                    If C_ID = "" Then
                        Save_Return()

                    Else
                        Save_Return_Other_Client()

                    End If

                    save = 1


                    If Transaction_Failed = "0" Then

                        Print_Return()

                        'ByPass The form Closing MessageBox
                        Skip_Close_Confirmation = 1


                        Dim Client_ID As String
                        ' The follow-up order goes to whichever client was credited: C_ID when
                        ' set, else T_C_ID.
                        If C_ID = "" Then
                            Client_ID = T_C_ID.Text
                        Else
                            Client_ID = C_ID
                        End If

                        ' Column 4 here is Email, where the refund button reads MOF.
                        sql = " select id ,Name,Account_Balance, Mobile, Email,Address, Fidelity_Discount from clients where ID=@ID"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", Client_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim order_payment As New DataTable

                        con.Open()

                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(order_payment)

                        con.Close()

                        DG_Temp.DataSource = order_payment

                        ' While the order payment or close order form is open, the new order is
                        ' not opened; the message shows and this form still closes below.
                        If Application.OpenForms().OfType(Of Frm_Operations_Order_Payment).Any Then
                            LocalizedMsgBox("Please Close the Order Payment first")
                        ElseIf Application.OpenForms().OfType(Of Frm_Operation_Close_Order).Any Then
                            LocalizedMsgBox("Please Close the Close Order first")
                        Else
                            Frm_Operations_New.receiver = "New Order"
                            Frm_Operations_New.Order_Return_Flag = "1"

                            Frm_Operations_New.C_ID = DG_Temp.Item(0, 0).Value.ToString
                            Frm_Operations_New.T_Client_Name.Text = DG_Temp.Item(1, 0).Value.ToString
                            Frm_Operations_New.Balance_Before = DG_Temp.Item(2, 0).Value.ToString
                            ' The balance shown is the post-return balance, since the row is read
                            ' after the commit.
                            Frm_Operations_New.L_Balance.Text = "Balance: " + Frm_Main.Main_Currency_Label + DG_Temp.Item(2, 0).Value.ToString
                            Frm_Operations_New.Mobile = DG_Temp.Item(3, 0).Value.ToString
                            Frm_Operations_New.Email = DG_Temp.Item(4, 0).Value.ToString
                            Frm_Operations_New.Address = DG_Temp.Item(5, 0).Value.ToString
                            Frm_Operations_New.Client_Discount = DG_Temp.Item(6, 0).Value.ToString

                            Frm_Operations_New.T_Barcode.Focus()
                            Frm_Operations_New.B_Cash_2.Visible = False
                            Frm_Operations_New.B_VISA.Visible = False
                            Frm_Operations_New.Show()
                        End If

                    End If

                End If

                ' This close runs whichever inner branch ran, including a failed save; only after
                ' a successful save is the prompt bypassed, so otherwise FormClosing asks first.
                Me.Close()

            End If

        End If

    End Sub

    ''' <summary>
    ''' Accepts backspace and digits in the discount box while keeping the value at 100 or below.
    ''' </summary>
    Private Sub T_Item_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Discount.KeyPress

        'ALLOW DECIMAL AND INTEGER NUMBERS ONLY

        If Asc(e.KeyChar) = 8 Then
            e.Handled = False
        ElseIf Char.IsNumber(e.KeyChar) Then
            ' The key is added to the end of the current text whatever the caret position, and the
            ' result must stay at or below 100: "9" then "9" gives 99 and passes, "10" then "5"
            ' gives 105 and is refused. No decimal point can be typed.
            If CDbl(T_Item_Discount.Text & e.KeyChar.ToString) <= 100 Then
                e.Handled = False
                ' A typed digit lets the discount drive the price: its TextChanged handler will
                ' recompute T_New_Price.
                Check_Stop_Discount = "0"
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If

    End Sub

    Private Sub T_Item_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Discount.TextChanged

        Try
            If Check_Stop_Discount = "0" Then
                ' A Total_Price of 25 at 20 percent gives 20. Empty text makes CDbl throw, and the
                ' price falls back to the line's undiscounted total.
                T_New_Price.Text = Total_Price - (Total_Price * 0.01 * CDbl(T_Item_Discount.Text))
            End If
        Catch
            T_New_Price.Text = Total_Price
        End Try

    End Sub

    ''' <summary>
    ''' Accepts digits and backspace in the new price box and hands control of the panel to the
    ''' price.
    ''' </summary>
    Private Sub T_New_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price.KeyPress


        'ALLOW DOT AND INTEGER NUMBERS ONLY

        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            ' Typing in the price stops T_Item_Discount_TextChanged from recomputing it, so the
            ' two handlers do not keep rewriting each other.
            Check_Stop_Discount = "1"
            ' Each accepted key sets Check_Trigger to "1", letting the discount follow the price;
            ' a decimal point is not among the accepted keys.
            If Asc(e.KeyChar) = 46 Then
                Check_Trigger = "0"
            Else
                Check_Trigger = "1"
            End If
            e.Handled = False

        Else
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Keeps the discount percentage in step with a typed new price.
    ''' </summary>
    Private Sub T_New_Price_TextChanged(sender As Object, e As EventArgs) Handles T_New_Price.TextChanged

        Try
            If Check_Trigger = "1" Then
                ' Derives the discount back from the price: a total of 25 and a new price of 20
                ' give (25 - 20) / 0.25 = 20. A blank or non-numeric price throws, and the Catch
                ' sets the discount to 0.
                T_Item_Discount.Text = Math.Round((Total_Price - CDbl(T_New_Price.Text)) / (0.01 * Total_Price), 2)
                If T_Item_Discount.Text = "-Infinity" Then
                    T_Item_Discount.Text = "0"
                End If
            End If
        Catch
            T_Item_Discount.Text = "0"
        End Try

    End Sub

End Class
