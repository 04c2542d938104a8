' A Windows Forms screen that lists reservation items from SQL Server, colours them by status and
' by sales and payment flags, and lets the user change an item's status, return it, invoice it to
' a client, or take a cash payment for it. B_Load_Click fills DG using the category, description
' and status filters. Clicking a row in DG_CellContentClick copies that row into the panel fields
' and shows Panel1. The panel buttons then call Save_Invoice, Cash_Invoice or Return_Item; these
' read the still-selected DG row and write orders, statements, payments, funds, item status and
' log rows. Every statement goes through one shared connection, created in the Load handler, which
' is opened and closed around each command. The handlers that must have a client refuse to run
' while C_ID is empty or "0".
Imports System.Configuration
Imports System.Data.SqlClient


Public Class Frm_Operations_Reservation_Management
    ''' <summary>
    ''' The sql, con, cmd and adp fields are shared by every method and overwritten by each query,
    ''' so a method must finish using them before another query starts.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    ''' <summary>
    ''' CT_ID is the category ID that B_Load_Click filters on; when it is empty, no category filter
    ''' is applied.
    ''' </summary>
    Dim CT_ID, ID, I_ID As String
    ''' <summary>
    ''' C_ID is the client that every invoice, payment and status write uses. DG_CellContentClick
    ''' sets it from the clicked row, and being Public, it can also be assigned from outside this
    ''' form.
    ''' </summary>
    Public Mobile, C_ID As String
    Dim Description As String
    Dim Operation_Day, Operation_Day_Order_ID, Shift_ID, Paid_Amount, Credit_Card_Rate, Credit_Card_ID As String
    Dim A_ID, Amount_After_Card_Rate, Entry_Date, Receipt_Number, Balance_Before, Balance_After As String
    Dim Safe_Cash_Before, Cashier_Cash_Before, Safe_Cheques_Before, Cashier_Cheques_Before, Price As String
    Dim USD_Amount, LBP_Amount, Safe_Cash_After, Cashier_Cash_After, Safe_Cheques_After, Cashier_Cheques_After As String
    Private Verificator As DPFP.Verification.Verification
    Private Capturer As DPFP.Capture.Capture
    Private Enroller As DPFP.Processing.Enrollment
    Private Template As DPFP.Template

    ''' <summary>
    ''' Used with Me.Invoke in T_Name_DoubleClick to run a lambda on the form's own thread.
    ''' </summary>
    Public Delegate Sub FunctionCall()


    Private Sub T_Name_TextChanged(sender As Object, e As EventArgs) Handles T_Name.TextChanged

    End Sub

    ''' <summary>
    ''' Invoices the selected item and then immediately records a cash payment for the same amount.
    ''' </summary>
    Private Sub B_Sell_Cash_Click(sender As Object, e As EventArgs) Handles B_Sell_Cash.Click
        If T_Amount.Text = "" Then
            MsgBox("Amount is mandatory")
            Exit Sub
        End If

        ' A C_ID of "0" is what Return_Item and the status update store for "no client", so it is
        ' rejected here like an empty value.
        If C_ID = "" Or C_ID = "0" Then
            MsgBox("Client is mandatory")
            Exit Sub
        End If

        ' The order matters: Cash_Invoice reads the client balance after Save_Invoice has raised
        ' it. With a balance of 100 and an amount of 50, the invoice takes it to 150 and the
        ' payment brings it back to 100.
        Save_Invoice()
        Cash_Invoice()
        ' Reloading repaints the grid so that the new flags show, and hiding the panel forces a
        ' fresh row click before the next action.
        B_Load_Click(Nothing, Nothing)
        Panel1.Visible = False

    End Sub

    ''' <summary>
    ''' Invoices the item without taking payment, so the client's balance stays raised by the
    ''' amount.
    ''' </summary>
    Private Sub B_Sell_Click(sender As Object, e As EventArgs) Handles B_Sell.Click
        If T_Amount.Text = "" Then
            MsgBox("Amount is mandatory")
            Exit Sub
        End If

        If C_ID = "" Or C_ID = "0" Then
            MsgBox("Client is mandatory")
            Exit Sub
        End If

        Save_Invoice()
        B_Load_Click(Nothing, Nothing)
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Records the sale of the selected reservation item. It writes an order header and a single
    ''' order line, debits the client's statement and balance, marks the item as sold, and logs the
    ''' change. T_Amount.Text supplies the price at every step, and DG must still have the item's
    ''' row selected.
    ''' </summary>
    Public Sub Save_Invoice()
        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        ' The shift is fixed at 1 here, while Cash_Invoice reads it from Frm_Main.T_Shift_ID.
        Shift_ID = 1
        Dim O_ID As String
        ' The next order number counts within the current operation day and order ID. A NULL max
        ' comes back as "" and starts the count at 1; a max of 41 gives 42.
        sql = " Select max(O_ID) from Order_Main where Operation_Day =@Operation_Day 
        and Operation_Day_Order_Id=@Operation_Day_Order_ID  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt2)
        con.Close()
        DG_TEMP.DataSource = dt2
        O_ID = DG_TEMP.Item(0, 0).Value.ToString
        If O_ID = "" Or O_ID = "0" Then
            O_ID = "1"

        Else
            O_ID = CInt(O_ID) + 1

        End If


        ' The I_ID invoice number is global across Order_Main, unlike O_ID. It is also used below
        ' as the statement's reference number.
        sql = " Select max(i_ID) from Order_Main"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt00 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt00)
        con.Close()
        Try
            I_ID = dt00.Rows(0).ItemArray(0)

            If I_ID = "" Or I_ID = "0" Then
                I_ID = "1"

            Else
                I_ID = CInt(I_ID) + 1

            End If
        Catch
            ' If reading or converting the max throws, I_ID is stored as "0".
            I_ID = "0"
        End Try

        ' The same timestamp is reused for the order, the order line and the client statement, so
        ' all three carry an identical date.
        Entry_Date = Now
        ' The header stores the amount as subtotal, total and total after tax, with the discount
        ' and both taxes set to zero, and sets Payment_Flag to '1'.
        sql = " Insert into Order_Main (C_ID,Tenant,Col_Id,A_ID,O_Id,O_Date,O_Status,Subtotal,Discount,Total,State_Tax,Excise_Tax,Total_After_Tax,
            Operation_Day,Operation_Day_Order_ID,Shift_ID,I_ID,Payment_Flag,Delete_Flag,Counter) values (@C_ID, @Tenant,'0','0',@O_ID,@Entry_Date,'1',@Amount,'0',@Amount,'0','0',@Amount,
        @Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@I_ID,'1','0',
        @Counter)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        cmd.Parameters.AddWithValue("@Tenant", If(Frm_Main.Tenant, ""))
        cmd.Parameters.AddWithValue("@O_ID", O_ID)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
        cmd.Parameters.AddWithValue("@I_ID", I_ID)
        cmd.Parameters.AddWithValue("@Counter", If(Frm_Main.Counter, ""))
        Try
            con.Open()
            cmd.ExecuteNonQuery()
        Finally
            con.Close()
        End Try

        ' A single line with the fixed item ID 999999 and quantity 1 carries the whole amount. Its
        ' description is the reservation item's name, taken from the row click.
        sql = "Insert into Order_Details ( Counter,Item_ID,Description,Price,Qty,Qty_R,Total_Price,Item_Discount,
            Final_Price,Category,O_ID,O_Date,Operation_Day,Operation_Day_Order_ID,
            Shift_Id,Delete_Flag,TYPE,cost_price,Room_Id,Therapist_Id,Employee,Tenant,
            Predefined_Package,Number_Of_Sessions,Link_Account,AC_ID,Link_Stock,Invoice_Display_Flag,Action_Amount) values(
 @Counter,'999999',@Description,@Amount,'1','1',@Amount,'0',
         @Amount,'',@O_ID,@Entry_Date,@Operation_Day,@Operation_Day_Order_ID,
            @Shift_ID,'0','CUTOMIZED SERVICE','0','0','0',@User,@Tenant,
         '0','0','0','0','0','1','0')
"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", If(Frm_Main.Counter, ""))
        cmd.Parameters.AddWithValue("@Description", If(Description, ""))
        cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
        cmd.Parameters.AddWithValue("@O_ID", O_ID)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
        cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper())
        cmd.Parameters.AddWithValue("@Tenant", If(Frm_Main.Tenant, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        'Get Account Balance clients
        sql = " select account_Balance  FROM Clients where ID=@C_ID  "
        ' The balance is read before the update below so that the statement row can record both
        ' the before and the after value.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        Balance_Before = DG_TEMP.Item(0, 0).Value.ToString
        ' Invoicing adds to the balance: a balance of 100 plus an amount of 50 gives a
        ' Balance_After of 150.
        Balance_After = CDbl(Balance_Before) + CDbl(T_Amount.Text)
        ' Debit row with priority 2; its R_ID links it to the invoice number I_ID.
        sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Entry_Date,@Amount,'0',@Balance_Before,@Balance_After,'INVOICE RESERVATION',@C_ID,@I_ID,'2')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        cmd.Parameters.AddWithValue("@Amount", T_Amount.Text)
        cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
        cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        cmd.Parameters.AddWithValue("@I_ID", I_ID)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        'Update client 
        sql = " Update clients set Last_Transaction_Date=@Now, Account_Balance = Account_Balance + @Amount where ID=@C_ID"
        ' The balance is increased relative to its value in the database, unlike Cash_Invoice,
        ' which writes an absolute Balance_After.
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@Amount", CDbl(T_Amount.Text))
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Sales_Flag '1' is what B_Load_Click colours green and what DG_CellContentClick uses to
        ' switch from the sell buttons to the cash button.
        sql = "Update Reservation_Items set Last_Modified=@Now,Sales_Flag='1',Status='Checked-IN',C_ID=@C_ID  where  ID= @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        ' Grid column 1 holds the reservation item's ID, as it does in every update on this form.
        cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString())
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' The old status comes from grid column 5 as it was at the last load; the new status is
        ' always logged as 'Sold', and the notes field holds the client name from T_Name.
        sql = "Insert into Reservations_Log (Entry_Date,Category,Item,Old_Status,New_Status,Notes,ModifiedBy) values ( @Now,@Category,@Item,@Old_Status,'Sold',@Notes,@User)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@Category", DG.Item(2, DG.SelectedRows(0).Index).Value.ToString())
        cmd.Parameters.AddWithValue("@Item", DG.Item(3, DG.SelectedRows(0).Index).Value.ToString())
        cmd.Parameters.AddWithValue("@Old_Status", DG.Item(5, DG.SelectedRows(0).Index).Value.ToString())
        cmd.Parameters.AddWithValue("@Notes", T_Name.Text)
        cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper())
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

    End Sub

    Private Sub Panel1_Paint(sender As Object, e As PaintEventArgs) Handles Panel1.Paint

    End Sub

    ''' <summary>
    ''' Asks for confirmation and returns the item only on Yes. The grid still reloads and the panel
    ''' closes whatever the answer, and any exception is discarded.
    ''' </summary>
    Private Sub B_Return_Click(sender As Object, e As EventArgs) Handles B_Return.Click
        Try

            Dim a As Object
            a = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want To Update  ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Update !")
            If a = vbYes Then

                Return_Item()

            End If
            B_Load_Click(Nothing, Nothing)
            Panel1.Visible = False
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Frees the selected item: it clears its client, notes and both flags, sets its status to
    ''' Free, and then writes a 'Returned' log row. It is shared by B_Return_Click and by the status
    ''' update when "Returned" is chosen.
    ''' </summary>
    Public Sub Return_Item()

        If C_ID = "" Then
            C_ID = "0"
        End If

        ' Client, notes and flags are reset with literal values, so the C_ID field does not affect
        ' this update.
        sql = "Update Reservation_Items Set Last_Modified=@Now,C_ID='0',Status='Free',Notes='',Payment_Flag='',Sales_Flag=''  where  ID= @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString())
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Logged before the grid reloads, so the old status in column 5 is still the status the
        ' item had before the reset.
        sql = "Insert into Reservations_Log (Entry_Date,Category,Item,Old_Status,New_Status,Notes,ModifiedBy) values ( @Now,@Category,@Item,@Old_Status,'Returned',@Notes,@User)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@Category", DG.Item(2, DG.SelectedRows(0).Index).Value.ToString())
        cmd.Parameters.AddWithValue("@Item", DG.Item(3, DG.SelectedRows(0).Index).Value.ToString())
        cmd.Parameters.AddWithValue("@Old_Status", DG.Item(5, DG.SelectedRows(0).Index).Value.ToString())
        cmd.Parameters.AddWithValue("@Notes", T_Name.Text)
        cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper())
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
    End Sub

    ''' <summary>
    ''' Resolves the chosen category name into CT_ID for the B_Load_Click filter; if the lookup
    ''' throws, CT_ID keeps its previous value.
    ''' </summary>
    Private Sub CB_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Category.SelectedIndexChanged
        Try
            sql = "Select ID from Setup_Reservation_Category where category=@Category "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            CT_ID = DG_TEMP.Item(0, 0).Value.ToString

        Catch
        End Try

    End Sub


    ''' <summary>
    ''' Sets the language and layout, creates the shared connection, and fills the category list. It
    ''' must run before any other handler, since they all use con.
    ''' </summary>
    Private Sub Frm_Operations_Reservation_Management_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)


        ControlCustomizer.LayoutConfigFromMain(Me)
        con = New SqlConnection
        ' The connection string is the first entry in appSettings, whatever its key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)

        sql = "Select Category from Setup_Reservation_Category order by category asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        Try
            ' The loop runs at least once and stops when i reaches Rows.Count - 1, so the grid's
            ' last row is never added. Any exception simply ends the filling.
            Dim i As Int16 = 0
            Do
                CB_Category.Items.Add(DG_TEMP.Item(0, i).Value.ToString())
                i = i + 1
            Loop Until i = DG_TEMP.Rows.Count - 1
        Catch
        End Try

    End Sub

    ''' <summary>
    ''' Reloads DG with the current filters, then colours each row and updates the item count. The
    ''' other handlers call it after every write so that the grid reflects the new state.
    ''' </summary>
    Private Sub B_Load_Click(sender As Object, e As EventArgs) Handles B_Load.Click
        If CB_Category.Text = "" Then
            CT_ID = ""

        End If


        ' Reservation items join their category and, through a left join, the client's name, so
        ' that items with no client still appear; deleted items are excluded.
        sql = "Select RI.ID, Category, Item,Price, Status,C.Name,Notes,Payment_Flag,C_ID,Sales_Flag,Last_Modified,Status from Reservation_Items RI
                left join Clients C on C.ID=RI.C_ID
            ,Setup_Reservation_Category SC where SC.ID=RI.CT_ID and RI.Delete_Flag='0'"
        ' Filters are appended only for non-empty inputs. With a category and the status
        ' "Reserved", the text ends "... and CT_ID=@CT_ID and status = @Status Order by Category,
        ' Item asc".
        If CT_ID <> "" Then
            sql = sql & " and CT_ID=@CT_ID "
        End If
        If T_Description.Text <> "" Then
            sql = sql & " and Item Like '%' + @Description + '%' "
        End If
        If CB_Status.Text <> "" Then
            sql = sql & " and status = @Status "
        End If


        sql = sql & " Order by Category, Item asc "
        cmd = New SqlCommand(sql, con)
        ' All three parameters are added every time, even when their filter was not appended to
        ' the text.
        cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
        cmd.Parameters.AddWithValue("@Description", T_Description.Text)
        cmd.Parameters.AddWithValue("@Status", CB_Status.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        DG.DataSource = DT
        ' Hides columns 1, 5, 7 and 9, which the row click still reads: item ID, status, notes and
        ' client ID.
        DG.Columns(1).Visible = False
        DG.Columns(9).Visible = False
        DG.Columns(5).Visible = False
        DG.Columns(7).Visible = False
        ' Assumes the grid has at least one row, which the grid's trailing row provides even when
        ' the query returns nothing.
        DG.Rows(0).Selected = False
        ' A RowCount of 1 means only the trailing row exists, so the colouring loop is skipped;
        ' otherwise the loop stops before that last row.
        If DG.RowCount <> 1 Then

            Dim i As Integer = 0
            Do
                ' Status sets the base colour: green for In Use, silver for Not Available and
                ' yellow for Reserved. The flag checks below then override it.
                If DG.Item(5, i).Value.ToString() = "In Use" Then
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Green
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.White
                ElseIf DG.Item(5, i).Value.ToString() = "Not Available" Then
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Silver
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.White
                ElseIf DG.Item(5, i).Value.ToString() = "Reserved" Then
                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                End If

                ' Column 10 is the sales flag. Checked after the status, it turns a sold item
                ' green whatever its status.
                If DG.Item(10, i).Value.ToString().Trim() = "1" Then

                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Green
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.White


                End If

                ' Column 8 is the payment flag and is checked last, so a paid item ends up red.
                ' For example, a Reserved item that is sold and paid goes yellow, then green, then
                ' red.
                If DG.Item(8, i).Value.ToString().Trim() = "1" Then

                    DG.Rows(i).DefaultCellStyle.BackColor = Color.Red
                    DG.Rows(i).DefaultCellStyle.ForeColor = Color.White


                End If

                i = i + 1
            Loop Until i = DG.RowCount - 1
        End If

        Try
            ' The trailing grid row is excluded from the item count.
            T_Total_Items.Text = DG.RowCount - 1
        Catch
        End Try


    End Sub

    ''' <summary>
    ''' Applies the status chosen in CB_Status_Update to the selected item after confirmation.
    ''' "Returned" goes through Return_Item; any other value updates the item and logs it with its
    ''' price. The grid reloads afterwards and exceptions are discarded.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Try

            Dim a As Object

            a = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Update  ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Update !")
            If a = vbYes Then

                ' Compared as plain text, so only the exact value "Returned" takes the return
                ' path.
                If CB_Status_Update.Text = "Returned" Then


                    Return_Item()

                Else

                    ' An item with no client is stored with C_ID "0", the same value Return_Item
                    ' writes.
                    If C_ID = "" Then
                        C_ID = "0"
                    End If

                    sql = "Update Reservation_Items set Last_Modified=@Now,C_ID=@C_ID,Status=@Status,Notes=@Notes  where  ID= @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Now", CStr(Now()))
                    cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
                    cmd.Parameters.AddWithValue("@Status", CB_Status_Update.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes.Text)
                    cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString())
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    ' Unlike the sold and returned logs, this row also records the item's price
                    ' from grid column 4.
                    sql = "Insert into Reservations_Log (Entry_Date,Category,Item,Price,Old_Status,New_Status,Notes,ModifiedBy) values ( @Now,@Category,@Item,@Price,@Old_Status,@New_Status,@Notes,@User)"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Now", CStr(Now()))
                    cmd.Parameters.AddWithValue("@Category", DG.Item(2, DG.SelectedRows(0).Index).Value.ToString())
                    cmd.Parameters.AddWithValue("@Item", DG.Item(3, DG.SelectedRows(0).Index).Value.ToString())
                    cmd.Parameters.AddWithValue("@Price", DG.Item(4, DG.SelectedRows(0).Index).Value.ToString())
                    cmd.Parameters.AddWithValue("@Old_Status", DG.Item(5, DG.SelectedRows(0).Index).Value.ToString())
                    cmd.Parameters.AddWithValue("@New_Status", CB_Status_Update.Text)
                    cmd.Parameters.AddWithValue("@Notes", T_Notes.Text)
                    cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper())
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                End If
            End If

            B_Load_Click(Nothing, Nothing)
            Panel1.Visible = False

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Closes the panel without saving and clears the pending status choice.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Panel1.Visible = False
        CB_Status_Update.Text = ""
    End Sub

    ''' <summary>
    ''' Loads the selected row into the panel and chooses which action buttons apply. Sell is
    ''' offered when the item is unsold, cash when it is sold but unpaid, and neither sell nor cash
    ''' when it is both sold and paid.
    ''' </summary>
    Private Sub DG_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG.CellContentClick

        ' The grid's last row holds no item, so clicking it does nothing.
        If DG.SelectedRows(0).Index = DG.RowCount - 1 Then
            Exit Sub
        End If

        Price = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
        T_Amount.Text = DG.Item(4, DG.SelectedRows(0).Index).Value.ToString()
        CB_Status_Update.Text = DG.Item(5, DG.SelectedRows(0).Index).Value.ToString()
        C_ID = DG.Item(9, DG.SelectedRows(0).Index).Value.ToString()
        ID = DG.Item(1, DG.SelectedRows(0).Index).Value.ToString()
        T_Name.Text = DG.Item(6, DG.SelectedRows(0).Index).Value.ToString()
        T_Notes.Text = DG.Item(7, DG.SelectedRows(0).Index).Value.ToString()
        Description = DG.Item(3, DG.SelectedRows(0).Index).Value.ToString()

        ' A sold item cannot be invoiced again or have its amount changed; only a cash payment
        ' remains possible.
        If DG.Item(10, DG.SelectedRows(0).Index).Value.ToString().Trim() = "1" Then
            T_Amount.Enabled = False
            B_Sell.Enabled = False
            B_Sell_Cash.Enabled = False
            B_Cash.Enabled = True
        Else
            T_Amount.Enabled = True
            B_Sell.Enabled = True
            B_Sell_Cash.Enabled = True
            B_Cash.Enabled = False
        End If

        ' Checked after the sales flag so that a paid item has cash disabled even when it is sold.
        If DG.Item(8, DG.SelectedRows(0).Index).Value.ToString().Trim() = "1" Then
            B_Cash.Enabled = False
        End If

        Panel1.Visible = True


    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub T_Notes_TextChanged(sender As Object, e As EventArgs) Handles T_Notes.TextChanged

    End Sub

    ''' <summary>
    ''' Does the same lookup as CB_Category_SelectedIndexChanged but also fires on typed text. When
    ''' the lookup throws, for example because no row matches, CT_ID is cleared and the category
    ''' filter is dropped.
    ''' </summary>
    Private Sub CB_Category_TextChanged(sender As Object, e As EventArgs) Handles CB_Category.TextChanged
        Try
            sql = "Select ID from Setup_Reservation_Category where category=@Category "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_TEMP.DataSource = dt
            CT_ID = DG_TEMP.Item(0, 0).Value.ToString

        Catch
            CT_ID = ""
        End Try
    End Sub

    ''' <summary>
    ''' Writes the receiver name into Frm_LookUp.T_Receiver before showing that form.
    ''' </summary>
    Private Sub B_Load_Client_Click(sender As Object, e As EventArgs) Handles BP_Load_Client.Click
        Frm_LookUp.T_Receiver.Text = "Reservation Management New"
        Frm_LookUp.Show()
    End Sub

    Private Sub T_Amount_TextChanged(sender As Object, e As EventArgs) Handles T_Amount.TextChanged

    End Sub

    ''' <summary>
    ''' Blocks the single-quote character (code 39) from being typed into the notes.
    ''' </summary>
    Private Sub T_Notes_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Notes.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Takes cash for an item that has already been invoiced, using the same checks as the sell
    ''' buttons.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles B_Cash.Click
        If T_Amount.Text = "" Then
            MsgBox("Amount is mandatory")
            Exit Sub
        End If

        If C_ID = "" Or C_ID = "0" Then
            MsgBox("Client is mandatory")
            Exit Sub
        End If

        Cash_Invoice()
        MsgBox("Payment done successfully")
        B_Load_Click(Nothing, Nothing)
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Records a cash receipt from the client for T_Amount. It writes a payment row, sets the new
    ''' client balance, adds a credit statement row, optionally moves the cash into the cashier
    ''' funds, and flags the item as paid.
    ''' </summary>
    Public Sub Cash_Invoice()


        'Get Account Balance clients
        sql = " select account_Balance  FROM Clients where ID=@C_ID  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        ' This is read fresh, so when it is called right after Save_Invoice it already includes
        ' that invoice's amount.
        Balance_Before = DG_TEMP.Item(0, 0).Value.ToString

        Operation_Day = Frm_Main.T_Operation_Day.Text
        Operation_Day_Order_ID = Frm_Main.T_Operation_Day_Order_ID.Text
        ' Unlike Save_Invoice, the shift comes from the main form here.
        Shift_ID = Frm_Main.T_Shift_ID.Text


        'Get last receipt_number of payments
        sql = " select max(receipt_number) FROM Payment_Details  "
        ' The receipt number is global: the highest in Payment_Details plus one, starting at 1
        ' when the table is empty.
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim dt00 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt00)
        con.Close()
        DG_TEMP.DataSource = dt00
        Receipt_Number = DG_TEMP.Item(0, 0).Value.ToString
        If Receipt_Number = "" Then
            Receipt_Number = "1"

        Else
            Receipt_Number = CInt(DG_TEMP.Item(0, 0).Value.ToString) + 1
        End If
        Entry_Date = Now

        Paid_Amount = T_Amount.Text

        ' When the "Currency Control" setting is "Divide", the whole amount is recorded as USD; in
        ' every other case it is recorded as LBP. The other currency column gets "0".
        If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
            USD_Amount = Paid_Amount
            LBP_Amount = "0"
        Else
            USD_Amount = "0"
            LBP_Amount = Paid_Amount
        End If
        ' Payment lowers the balance: 150 before and 50 paid gives 100. Both strings are converted
        ' to numbers for the subtraction.
        Balance_After = Balance_Before - Paid_Amount
        ' The payment is not tied to an order, so O_ID is stored as '0'; the sell rate from
        ' Frm_Main goes in as the exchange rate.
        sql = "insert into payment_details (Counter,Receipt_Number,C_ID,O_Date,operation_day,operation_day_order_id,Shift_Id,O_ID,Total,type,Amount_USD,Amount_LBP,Exchange_Rate,Total_Amount)  values (@Counter,@Receipt_Number,@C_ID,@Entry_Date,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,'0',@Paid_Amount,'CASH',@USD_Amount,@LBP_Amount,@Exchange_Rate,@Paid_Amount)"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Counter", If(Frm_Main.Counter, ""))
        cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        cmd.Parameters.AddWithValue("@Operation_Day", Operation_Day)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Operation_Day_Order_ID)
        cmd.Parameters.AddWithValue("@Shift_ID", Shift_ID)
        cmd.Parameters.AddWithValue("@Paid_Amount", Paid_Amount)
        cmd.Parameters.AddWithValue("@USD_Amount", USD_Amount)
        cmd.Parameters.AddWithValue("@LBP_Amount", LBP_Amount)
        cmd.Parameters.AddWithValue("@Exchange_Rate", If(CStr(Frm_Main.LBP_RATE_SELL), ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Writes the computed balance as an absolute value, unlike Save_Invoice's relative update.
        sql = "Update Clients set Last_Transaction_Date=@Now, account_balance =@Balance_After where id= @C_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Credit row with priority 3; its R_ID links it to the receipt number.
        sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Entry_Date,'0',@Paid_Amount,@Balance_Before,@Balance_After,'Receipt Voucher',@C_ID,@Receipt_Number,'3')"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
        cmd.Parameters.AddWithValue("@Paid_Amount", Paid_Amount)
        cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
        cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Funds tracking runs only when the "Funds" setting is the exact text "True".
        If ConfigurationManager.AppSettings.Get("Funds") = "True" Then
            Entry_Date = Now
            ' Only the first row is used, which is the one with the highest ID, meaning the latest
            ' funds snapshot.
            sql = "Select TOP (5) Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques from Funds order by ID desc"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt01 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt01)
            con.Close()
            DG_Drop.DataSource = dt01
            Safe_Cash_Before = DG_Drop.Item(0, 0).Value.ToString
            Cashier_Cash_Before = DG_Drop.Item(1, 0).Value.ToString
            Safe_Cheques_Before = DG_Drop.Item(2, 0).Value.ToString
            Cashier_Cheques_Before = DG_Drop.Item(3, 0).Value.ToString
            ' Only the cashier cash changes: 200 before with 50 paid gives 250. Safe cash and both
            ' cheque totals are carried forward unchanged.
            Cashier_Cash_After = CDbl(Cashier_Cash_Before) + CDbl(Paid_Amount)
            Safe_Cheques_After = Safe_Cheques_Before
            Cashier_Cheques_After = Cashier_Cheques_Before


            ' Funds keeps history as new rows, not updates, so the next read picks up this row as
            ' the latest.
            sql = "Insert into funds(Safe_Cash, Cashier_Cash,Safe_Cheques,Cashier_Cheques,Last_modified,Modified_By) values (@Safe_Cash,@Cashier_Cash,@Safe_Cheques,@Cashier_Cheques,@Entry_Date,@User)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Safe_Cash", Safe_Cash_Before)
            cmd.Parameters.AddWithValue("@Cashier_Cash", Cashier_Cash_After)
            cmd.Parameters.AddWithValue("@Safe_Cheques", Safe_Cheques_After)
            cmd.Parameters.AddWithValue("@Cashier_Cheques", Cashier_Cheques_After)
            cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
            cmd.Parameters.AddWithValue("@User", Frm_Login.T_USER.Text.ToUpper())
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            'Updating Funds Statement
            sql = " Insert Into Fund_Statement ( Name,Entry_date,Debit,Credit,balance_before,balance_after,Source,Action,Account,Notes,Priority) values (@Name,@Entry_Date,@Paid_Amount,'0',@Balance_Before,@Balance_After,'Cashier','Client RV',N'CASH',@Receipt_Number,'3')"
            ' Unlike the client statement, the fund statement's balances are the cashier cash
            ' before and after, and its notes field holds the receipt number.
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Name", T_Name.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", Entry_Date)
            cmd.Parameters.AddWithValue("@Paid_Amount", Paid_Amount)
            cmd.Parameters.AddWithValue("@Balance_Before", Cashier_Cash_Before)
            cmd.Parameters.AddWithValue("@Balance_After", Cashier_Cash_After)
            cmd.Parameters.AddWithValue("@Receipt_Number", Receipt_Number)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If

        ' Payment_Flag '1' makes B_Load_Click colour the row red and DG_CellContentClick disable
        ' the cash button for it.
        sql = "Update Reservation_Items set Last_Modified=@Now,Payment_Flag='1',C_ID=@C_ID  where  ID= @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Now", CStr(Now()))
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        cmd.Parameters.AddWithValue("@ID", DG.Item(1, DG.SelectedRows(0).Index).Value.ToString())
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()


    End Sub

    ''' <summary>
    ''' Allows typed digits and backspace (code 8). A minus sign (code 45) is accepted only while
    ''' the box is empty, so "" followed by "-" is allowed, but "12" followed by "-" is rejected.
    ''' </summary>
    Private Sub T_Amount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Amount.KeyPress
        If Char.IsNumber(e.KeyChar) = True Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then

            If Asc(e.KeyChar) = 45 Then
                If T_Amount.Text = "" Then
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
    ''' Opens the selected client in Frm_Accounts_Client_New in update mode, with the client's
    ''' fields and any stored fingerprint template filled in. Nothing happens without a real client.
    ''' </summary>
    Private Sub T_Name_DoubleClick(sender As Object, e As EventArgs) Handles T_Name.DoubleClick

        If C_ID = "" Or C_ID = "0" Then
            Exit Sub
        End If


        ' The SELECT order fixes the DG_TEMP column indices read below: 0 is ID, 6 is
        ' Fidelity_Discount, 10 is Club_Member, 14 is Bday_Flag and 15 is Bday_Date.
        sql = " select ID ,Name ,mobile,email,address,
                Remarks,Fidelity_Discount,code,Groups,Mobile2,Club_Member,Room ,Nationality,MOF,Bday_Flag,
                Bday_Date from Clients where ID = @C_ID "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", C_ID)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_TEMP.DataSource = dt
        Frm_Accounts_Client_New.B_Save.Enabled = False
        Frm_Accounts_Client_New.B_Update.Enabled = True
        Frm_Accounts_Client_New.B_Delete.Enabled = True
        ' Column 6 is Fidelity_Discount in the SELECT above; "0" or empty leaves the fidelity box unchecked.
        If DG_TEMP.Item(6, 0).Value.ToString() = "0" Or DG_TEMP.Item(6, 0).Value.ToString() = "" Then
            Frm_Accounts_Client_New.L_Discount.Visible = False
            Frm_Accounts_Client_New.T_Discount.Visible = False
            Frm_Accounts_Client_New.CB_Fidelity.Checked = False
        Else
            ' The discount label and box stay hidden in both branches; only the fidelity checkbox
            ' differs.
            Frm_Accounts_Client_New.L_Discount.Visible = False
            Frm_Accounts_Client_New.T_Discount.Visible = False
            Frm_Accounts_Client_New.CB_Fidelity.Checked = True
        End If
        Try
            Frm_Accounts_Client_New.Text = "Accounts -> Client -> Update"
            Frm_Accounts_Client_New.L_Client_ID.Visible = True
            Frm_Accounts_Client_New.Receiver = "Reservations"
            Frm_Accounts_Client_New.T_ID.Text = DG_TEMP.Item(0, 0).Value.ToString
            Frm_Accounts_Client_New.T_Name.Text = DG_TEMP.Item(1, 0).Value.ToString
            Frm_Accounts_Client_New.T_Mobile.Text = DG_TEMP.Item(2, 0).Value.ToString
            Frm_Accounts_Client_New.T_EMAIL.Text = DG_TEMP.Item(3, 0).Value.ToString
            Frm_Accounts_Client_New.T_Address.Text = DG_TEMP.Item(4, 0).Value.ToString
            Frm_Accounts_Client_New.T_Remarks.Text = DG_TEMP.Item(5, 0).Value.ToString
            Frm_Accounts_Client_New.T_Discount.Text = DG_TEMP.Item(6, 0).Value.ToString
            Frm_Accounts_Client_New.T_Code.Text = DG_TEMP.Item(7, 0).Value.ToString
            Frm_Accounts_Client_New.CB_Group.Text = DG_TEMP.Item(8, 0).Value.ToString
            Frm_Accounts_Client_New.T_Mobile_2.Text = DG_TEMP.Item(9, 0).Value.ToString

            If DG_TEMP.Item(10, 0).Value.ToString().Trim() = "1" Then
                Frm_Accounts_Client_New.CB_Club.Checked = True
            Else
                Frm_Accounts_Client_New.CB_Club.Checked = False
            End If

            Frm_Accounts_Client_New.T_Room.Text = DG_TEMP.Item(11, 0).Value.ToString
            Frm_Accounts_Client_New.CB_Nationality.Text = DG_TEMP.Item(12, 0).Value.ToString
            Frm_Accounts_Client_New.T_MOF.Text = DG_TEMP.Item(13, 0).Value.ToString

            If DG_TEMP.Item(14, 0).Value.ToString().Trim() = "1" Then
                Frm_Accounts_Client_New.CB_Birthday.Checked = True
            Else
                Frm_Accounts_Client_New.CB_Birthday.Checked = False
            End If
            Frm_Accounts_Client_New.DTP_DOB.Text = DG_TEMP.Item(15, 0).Value.ToString


            ' The query text is assigned inside Me.Invoke, so it is set on the form's thread
            ' before the command below is built from sql.
            Me.Invoke(New FunctionCall(Sub()
                                           sql = "select ThumbImp from Clients where id =@ID ;"
                                       End Sub))
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", DG_TEMP.Item(0, 0).Value.ToString)
            con.Open()
            ' Each non-null ThumbImp value is read as a stream into a fingerprint template; if
            ' several rows match, the last one wins.
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.HasRows Then
                While dr.Read
                    If Not dr.IsDBNull(0) Then
                        ' If anything in this block throws, the Catch skips showing the client
                        ' form entirely.
                        Dim tmp As DPFP.Template = New DPFP.Template(dr.GetStream(0))
                        If Not tmp Is Nothing Then
                            Frm_Accounts_Client_New.Template = tmp
                        End If
                    End If
                End While
            End If
            con.Close()

            Frm_Accounts_Client_New.Show()
        Catch
        End Try

    End Sub
End Class
