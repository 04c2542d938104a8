' Writes the order lines shown in DG_Submit_Order to the database in one SQL transaction, then
' prints the queued service tickets. Submit_Order empties the P1 and P2 ticket buffer tables and
' walks the grid row by row. Each row gets an Order_Details insert; service rows may also adjust
' linked stock and service account balances. A row then becomes either one Package_Management row
' per session or a ticket row in the P1 or P2 buffer chosen by its category. The Appointment app
' setting selects the C1 or C2 buffer tables throughout. Only after a commit does it reload the
' order views and call the Print_ routines, which read the buffers into Crystal Reports for the
' configured printers.
Imports System.Data.SqlClient

Imports System.ComponentModel
Imports System.Data.OleDb
Imports System.Configuration
Imports DPFP
Imports DPFP.Capture
Imports DPFP.Verification
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq
Imports QRCoder
Imports Seagull.BarTender.Print
Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Turns Nothing into an empty string before calling AddWithValue, so every parameter is bound
    ''' as a string. Callers also pass dates and numbers, which VB converts to String at the call;
    ''' SQL Server must convert that text for non-text columns.
    ''' </summary>
    Private Sub Add_Text_Parameter(ByVal command As SqlCommand, ByVal name As String, ByVal value As String)
        If value Is Nothing Then value = ""
        command.Parameters.AddWithValue(name, value)
    End Sub

    Sub Submit_Order()
        Try
            ' Closes any connection left open so the transaction starts on a freshly opened
            ' connection. Clearing transaction first means that if con.Open fails, the Catch block
            ' skips Rollback instead of rolling back a stale transaction.
            If con.State = ConnectionState.Open Then con.Close()
            transaction = Nothing
            con.Open()
            transaction = con.BeginTransaction



            ' Reset before any work. The Catch block sets it to "1", and the printing block after
            ' End Try runs only while it is still "0".
            Transaction_Failed = "0"

            ' A Delete with no Where clause empties the whole buffer table for the selected mode.
            ' The tickets printed after the commit therefore contain only this order's lines.
            If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                sql = "Delete Order_Buffer_P1_C1 "
            Else
                sql = "Delete Order_Buffer_P1_C2 "
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                sql = "Delete Order_Buffer_P2_C1 "
            Else
                sql = "Delete Order_Buffer_P2_C2 "
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()
            ' l is the grid row index. The Do body runs before the Until test, so the grid must
            ' hold at least one row. P1 and P2 count the ticket rows queued per category and
            ' decide which print routines run later.
            Dim l As Short = 0
            P1 = 0
            P2 = 0
            Do
                ' Columns are read by fixed position, and column 8 is not read. A cell whose Value
                ' is Nothing throws here and rolls back the whole order. A DBNull cell reads as an
                ' empty string and is then defaulted below.
                Description = DG_Submit_Order.Item(1, l).Value.ToString
                Price = DG_Submit_Order.Item(2, l).Value.ToString
                Qty = DG_Submit_Order.Item(3, l).Value.ToString
                Total_Price = DG_Submit_Order.Item(4, l).Value.ToString
                Item_Discount = DG_Submit_Order.Item(5, l).Value.ToString
                Final_Price = DG_Submit_Order.Item(6, l).Value.ToString
                Category = DG_Submit_Order.Item(7, l).Value.ToString
                Item_Id = DG_Submit_Order.Item(9, l).Value.ToString
                TYPE = DG_Submit_Order.Item(10, l).Value.ToString
                Cost_Price = DG_Submit_Order.Item(11, l).Value.ToString
                Therapist_Id = DG_Submit_Order.Item(12, l).Value.ToString
                Room_ID = DG_Submit_Order.Item(13, l).Value.ToString
                Predefined_Package = DG_Submit_Order.Item(14, l).Value.ToString.Trim
                Number_Of_Sessions = DG_Submit_Order.Item(15, l).Value.ToString
                Invoice_Display_Flag = DG_Submit_Order.Item(16, l).Value.ToString.Trim
                Link_Account = DG_Submit_Order.Item(17, l).Value.ToString.Trim
                Service_A_ID = DG_Submit_Order.Item(18, l).Value.ToString.Trim
                Account_Action = DG_Submit_Order.Item(19, l).Value.ToString.Trim
                Link_Stock = DG_Submit_Order.Item(20, l).Value.ToString.Trim
                Service_Barcode = DG_Submit_Order.Item(21, l).Value.ToString.Trim
                Action_Amount = DG_Submit_Order.Item(22, l).Value.ToString
                Original_Unit_Price = DG_Submit_Order.Item(23, l).Value.ToString

                ' Warehouse comes from column 26 and is read ahead of the VAT columns 24 and 25;
                ' only the indexes matter.
                Warehouse = DG_Submit_Order.Item(26, l).Value.ToString
                VAT_Percentage = DG_Submit_Order.Item(24, l).Value.ToString
                VAT_AMOUNT = DG_Submit_Order.Item(25, l).Value.ToString
                UOM = DG_Submit_Order.Item(27, l).Value.ToString

                ' Empty optional fields become "0" so the inserts get a value and the later tests
                ' against "0" and "1" behave predictably. Invoice_Display_Flag is the exception
                ' and defaults to "1".
                If Action_Amount = "" Then
                    Action_Amount = "0"
                End If
                If Link_Stock = "" Then
                    Link_Stock = "0"
                End If
                If Service_A_ID = "" Then
                    Service_A_ID = "0"
                End If
                If Invoice_Display_Flag = "" Then
                    Invoice_Display_Flag = "1"
                End If
                If Link_Account = "" Then
                    Link_Account = "0"
                End If
                If Room_ID = "" Then
                    Room_ID = "0"
                End If
                If Therapist_Id = "" Then
                    Therapist_Id = "0"
                End If
                ' Duration and Entry_date are form-level values, not per row. For example,
                ' Entry_date 10:00 with Duration "45" gives Due_Date 10:45. When Duration is
                ' empty, Due_Date keeps whatever value it already held.
                If Duration <> "" Then
                    Due_Date = CDate(Entry_date).AddMinutes(Duration)
                End If
                If Predefined_Package = "" Then
                    Predefined_Package = "0"
                End If
                If Number_Of_Sessions = "" Then
                    Number_Of_Sessions = "0"
                End If
                ' With no recorded original price, the line's current Price is stored as its
                ' original unit price.
                If Original_Unit_Price = "" Then
                    Original_Unit_Price = Price
                End If

                If UOM = "" Then
                    UOM = "pc"
                End If

                ' A row with no warehouse of its own takes the warehouse selected in CB_Warehouse.
                If Warehouse = "" Then
                    Warehouse = CB_Warehouse.Text
                End If


                ' A missing VAT percentage also forces the VAT amount to "0", even if column 25
                ' held a value.
                If VAT_Percentage = "" Then
                    VAT_Percentage = "0"
                    VAT_AMOUNT = "0"
                End If

                ' Inserts the order line. @Qty fills both qty and qty_R, and delete_flag starts as
                ' '0'. SELECT SCOPE_IDENTITY() in the same batch returns the identity created by
                ' this insert.
                sql = " Insert into Order_Details (C_ID,Counter,UOM,Warehouse,Tenant,Employee,O_ID,Operation_day,Operation_Day_Order_id,
            Shift_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,qty_R,Total_Price,Item_Discount,
            Final_Price,Category,Therapist_Id, Room_ID,delete_flag,Type,Predefined_Package,Number_Of_Sessions,
        Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Service_Barcode,
            Action_Amount,Original_Unit_Price,VAT_Percentage,VAT_Amount) 
              values (@C_ID,@Counter,@UOM,@Warehouse,@Tenant,@Employee,@O_ID,@Operation_Day,@Operation_Day_Order_ID,
             @Shift_ID,@O_Date,@Item_ID,@Description,@Price,@Cost_Price,@Qty,@Qty,
             @Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_ID,'0',@Type,
             @Predefined_Package,@Number_Of_Sessions,
             @Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,
             @Service_Barcode,@Action_Amount,
             @Original_Unit_Price,@VAT_Percentage,@VAT_Amount); SELECT SCOPE_IDENTITY()"
                cmd = New SqlCommand(sql, con)
                Add_Text_Parameter(cmd, "@C_ID", C_ID)
                Add_Text_Parameter(cmd, "@Counter", Frm_Main.Counter)
                Add_Text_Parameter(cmd, "@UOM", UOM)
                Add_Text_Parameter(cmd, "@Warehouse", Warehouse)
                Add_Text_Parameter(cmd, "@Tenant", Frm_Main.Tenant)
                Add_Text_Parameter(cmd, "@Employee", Frm_Login.T_USER.Text.ToUpper)
                Add_Text_Parameter(cmd, "@O_ID", O_ID)
                Add_Text_Parameter(cmd, "@Operation_Day", Operation_Day)
                Add_Text_Parameter(cmd, "@Operation_Day_Order_ID", Operation_Day_Order_ID)
                Add_Text_Parameter(cmd, "@Shift_ID", Shift_ID)
                Add_Text_Parameter(cmd, "@O_Date", Entry_date)
                Add_Text_Parameter(cmd, "@Item_ID", Item_Id)
                Add_Text_Parameter(cmd, "@Description", Description)
                Add_Text_Parameter(cmd, "@Price", Price)
                Add_Text_Parameter(cmd, "@Cost_Price", Cost_Price)
                Add_Text_Parameter(cmd, "@Qty", Qty)
                Add_Text_Parameter(cmd, "@Total_Price", Total_Price)
                Add_Text_Parameter(cmd, "@Item_Discount", Item_Discount)
                Add_Text_Parameter(cmd, "@Final_Price", Final_Price)
                Add_Text_Parameter(cmd, "@Category", Category)
                Add_Text_Parameter(cmd, "@Therapist_Id", Therapist_Id)
                Add_Text_Parameter(cmd, "@Room_ID", Room_ID)
                Add_Text_Parameter(cmd, "@Type", TYPE)
                Add_Text_Parameter(cmd, "@Predefined_Package", Predefined_Package)
                Add_Text_Parameter(cmd, "@Number_Of_Sessions", Number_Of_Sessions)
                Add_Text_Parameter(cmd, "@Invoice_Display_Flag", Invoice_Display_Flag.Trim)
                Add_Text_Parameter(cmd, "@Link_Account", Link_Account.Trim)
                Add_Text_Parameter(cmd, "@AC_ID", Service_A_ID)
                Add_Text_Parameter(cmd, "@Account_Action", Account_Action)
                Add_Text_Parameter(cmd, "@Link_Stock", Link_Stock.Trim)
                Add_Text_Parameter(cmd, "@Service_Barcode", Service_Barcode)
                Add_Text_Parameter(cmd, "@Action_Amount", Action_Amount.Trim)
                Add_Text_Parameter(cmd, "@Original_Unit_Price", Original_Unit_Price)
                Add_Text_Parameter(cmd, "@VAT_Percentage", VAT_Percentage)
                Add_Text_Parameter(cmd, "@VAT_Amount", VAT_AMOUNT)
                cmd.Transaction = transaction
                ' OD_ID keeps the new Order_Details id for this row. It becomes R_ID in the
                ' service account statement and OD_ID in the package session rows.
                OD_ID = cmd.ExecuteScalar


                If TYPE = "SERVICE" Then

                    ' For a service tied to stock, the stock row matching Service_Barcode is read
                    ' inside the same transaction before its quantity is lowered.
                    If Link_Stock = "1" Then
                        sql = " select Barcode,Description,Category,qty,Warehouse,Sale_Discount
                        from stock where Barcode =@Service_Barcode and delete_flag='0' "
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Service_Barcode", Service_Barcode)
                        adp = New SqlDataAdapter(cmd)
                        Dim T_Stock As New DataTable
                        cmd.Transaction = transaction
                        ' ExecuteNonQuery runs the select once without reading it. Fill then runs
                        ' it again and loads the rows into T_Stock.
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(T_Stock)
                        Dim Barcode, Description, Category, Qty_Stock As String
                        ' Rows(0) requires a non-deleted stock row with this barcode. Without one,
                        ' the exception rolls back the entire order.
                        Barcode = T_Stock.Rows(0).ItemArray(0).ToString
                        Description = T_Stock.Rows(0).ItemArray(1).ToString
                        Category = T_Stock.Rows(0).ItemArray(2).ToString
                        ' An empty grid quantity counts as one unit for the stock and account
                        ' adjustments.
                        If Qty = "" Then Qty = "1"
                        Qty_Stock = T_Stock.Rows(0).ItemArray(3).ToString
                        ' VB converts both strings to numbers and stores the result back as text.
                        ' For example, "10" - "3" gives "7", which becomes the new stock quantity.
                        Qty_Stock = Qty_Stock - Qty
                        sql = " Update Stock set qty= @Qty where Barcode =@Service_Barcode and delete_flag='0' "
                        cmd = New SqlCommand(sql, con)
                        Add_Text_Parameter(cmd, "@Qty", Qty_Stock)
                        Add_Text_Parameter(cmd, "@Service_Barcode", Service_Barcode)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()

                        ' Records the movement as a negative quantity, e.g. Qty "2" is written as
                        ' "-2", with source 'Sales'. Sale_Discount and Warehouse are copied from
                        ' the stock row, not from the order line.
                        Sql = "Insert into Stock_Trace(Sale_Discount,Warehouse,Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@Sale_Discount,@Warehouse,@Barcode,@Description,@Category,@QTY,@Entry_Date,@Last_Modified,@Last_Modified_by ,'Sales',@Client)"
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Sale_Discount", T_Stock.Rows(0)("Sale_Discount").ToString)
                        Add_Text_Parameter(cmd, "@Warehouse", T_Stock.Rows(0)("Warehouse").ToString)
                        Add_Text_Parameter(cmd, "@Barcode", Barcode)
                        Add_Text_Parameter(cmd, "@Description", Description)
                        Add_Text_Parameter(cmd, "@Category", Category)
                        Add_Text_Parameter(cmd, "@QTY", "-" & Qty)
                        Add_Text_Parameter(cmd, "@Entry_Date", CStr(Now))
                        Add_Text_Parameter(cmd, "@Last_Modified", CStr(Now))
                        Add_Text_Parameter(cmd, "@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                        Add_Text_Parameter(cmd, "@Client", T_Client_Name.Text)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                    End If

                    ' The service account is adjusted only when the line is linked to an account.
                    ' Action_Amount is a per-unit figure at this point.
                    If Link_Account = "1" And Service_A_ID <> "" And Action_Amount <> "" Then
                        sql = "Select Balance from Setup_Accounts_Services where ID=@ID "
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@ID", Service_A_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim T_Balance As New DataTable
                        cmd.Transaction = transaction
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(T_Balance)
                        Dim Balance_A As String
                        If Qty = "" Then Qty = "1"

                        Balance_A = T_Balance.Rows(0).ItemArray(0).ToString
                        ' Scales the amount by quantity: "50" * "3" gives "150". For a Deduct on
                        ' balance "500", the new balance is 500 - 150 = 350.
                        Action_Amount = Action_Amount * Qty

                        Dim New_Account_Bal As String
                        ' Account_Action must be exactly "Deduct" or "Add". Any other value leaves
                        ' the balance and the statement untouched.
                        If Account_Action = "Deduct" Then
                            New_Account_Bal = Balance_A - Action_Amount
                            Sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                            cmd = New SqlCommand(Sql, con)
                            Add_Text_Parameter(cmd, "@Balance", New_Account_Bal)
                            Add_Text_Parameter(cmd, "@ID", Service_A_ID)
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()
                            ' A deduction is logged with the amount in Credit and Debit '0',
                            ' reference 'Deduct' and Priority '3'. R_ID ties the entry to the
                            ' order line just inserted.
                            Sql = " Insert Into Service_Account_Statement (Warehouse, Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Warehouse,@Entry_date,'0',@Credit,@Balance_Before,@Balance_After,'Deduct',@A_ID,@C_ID,@R_ID,'3')"
                            cmd = New SqlCommand(Sql, con)
                            Add_Text_Parameter(cmd, "@Warehouse", Warehouse)
                            Add_Text_Parameter(cmd, "@Entry_date", CStr(Now))
                            Add_Text_Parameter(cmd, "@Credit", Action_Amount)
                            Add_Text_Parameter(cmd, "@Balance_Before", Balance_A)
                            Add_Text_Parameter(cmd, "@Balance_After", New_Account_Bal)
                            Add_Text_Parameter(cmd, "@A_ID", Service_A_ID)
                            Add_Text_Parameter(cmd, "@C_ID", C_ID)
                            Add_Text_Parameter(cmd, "@R_ID", OD_ID)
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()
                        ElseIf Account_Action = "Add" Then
                            ' CDbl is needed because + on two strings would join them: "500" +
                            ' "150" would give "500150". With CDbl the result is 650.
                            New_Account_Bal = CDbl(Balance_A) + CDbl(Action_Amount)
                            Sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                            cmd = New SqlCommand(Sql, con)
                            Add_Text_Parameter(cmd, "@Balance", New_Account_Bal)
                            Add_Text_Parameter(cmd, "@ID", Service_A_ID)
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()
                            ' An addition is the mirror of the Deduct entry: the amount goes in
                            ' Debit, Credit is '0', and the reference is 'Add'.
                            Sql = " Insert Into Service_Account_Statement ( warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Warehouse,@Entry_date,@Debit,'0',@Balance_Before,@Balance_After,'Add',@A_ID,@C_ID,@R_ID,'3')"
                            cmd = New SqlCommand(Sql, con)
                            Add_Text_Parameter(cmd, "@Warehouse", Warehouse)
                            Add_Text_Parameter(cmd, "@Entry_date", CStr(Now))
                            Add_Text_Parameter(cmd, "@Debit", Action_Amount)
                            Add_Text_Parameter(cmd, "@Balance_Before", Balance_A)
                            Add_Text_Parameter(cmd, "@Balance_After", New_Account_Bal)
                            Add_Text_Parameter(cmd, "@A_ID", Service_A_ID)
                            Add_Text_Parameter(cmd, "@C_ID", C_ID)
                            Add_Text_Parameter(cmd, "@R_ID", OD_ID)
                            cmd.Transaction = transaction
                            cmd.ExecuteNonQuery()
                        End If
                    End If

                End If




                ' A predefined package is stored as one Package_Management row per session,
                ' numbered from 1, each not yet consumed. Package lines never reach the ticket
                ' buffers.
                If Predefined_Package.Trim = "1" Then
                    Dim j As Short = 1
                    ' Number_Of_Sessions is text, and + 1 converts it to a number. With "3",
                    ' sessions 1, 2 and 3 are inserted and the loop stops when j reaches 4. The
                    ' loop expects a count of 1 or more.
                    Do
                        Sql = " Insert into Package_Management (Warehouse,OD_ID,C_ID,Tenant,Employee,O_ID,Operation_day,Operation_Day_Order_id,Shift_ID,Entry_Date,Item_ID,description,Session_Number,Consumed_Flag,Delete_Flag)  values (@Warehouse,@OD_ID,@C_ID,@Tenant,@Employee,@O_ID,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@Entry_Date,@Item_ID,@Description,@Session_Number,'0','0')"
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Warehouse", Warehouse)
                        Add_Text_Parameter(cmd, "@OD_ID", OD_ID)
                        Add_Text_Parameter(cmd, "@C_ID", C_ID)
                        Add_Text_Parameter(cmd, "@Tenant", Frm_Main.Tenant)
                        Add_Text_Parameter(cmd, "@Employee", Frm_Login.T_USER.Text.ToUpper)
                        Add_Text_Parameter(cmd, "@O_ID", O_ID)
                        Add_Text_Parameter(cmd, "@Operation_Day", Operation_Day)
                        Add_Text_Parameter(cmd, "@Operation_Day_Order_ID", Operation_Day_Order_ID)
                        Add_Text_Parameter(cmd, "@Shift_ID", Shift_ID)
                        Add_Text_Parameter(cmd, "@Entry_Date", Entry_date)
                        Add_Text_Parameter(cmd, "@Item_ID", Item_Id)
                        Add_Text_Parameter(cmd, "@Description", Description)
                        Add_Text_Parameter(cmd, "@Session_Number", CStr(j))
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        j += 1
                    Loop Until j = Number_Of_Sessions + 1
                Else
                    ' Therapist id "0" means no therapist, and the ticket shows a blank name.
                    If Therapist_Id = "0" Then
                        Therapist = ""
                    Else
                        Sql = "Select Therapist from Setup_Therapists where Id=@Id"
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Id", Therapist_Id)
                        adp = New SqlDataAdapter(cmd)
                        Dim T_Therapist As New DataTable
                        cmd.Transaction = transaction
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(T_Therapist)
                        ' The name is read back through the DG_Temp grid's first cell. If no
                        ' therapist row matches the id, this throws and rolls back the order.
                        DG_Temp.DataSource = T_Therapist
                        Therapist = DG_Temp.Item(0, 0).Value.ToString
                    End If

                    ' Room id "0" means no room; otherwise the room name is looked up the same way
                    ' as the therapist.
                    If Room_ID = "0" Then
                        Room = ""
                    Else
                        sql = "Select Room from Setup_Rooms where Id=@Id"
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Id", Room_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim T_Room As New DataTable
                        cmd.Transaction = transaction
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(T_Room)
                        DG_Temp.DataSource = T_Room
                        Room = DG_Temp.Item(0, 0).Value.ToString
                    End If

                    ' Category routes the line. P1 and P2 lines queue a ticket row and are
                    ' counted; Barcode lines prepare a scale tag; other categories get only the
                    ' Order_Details row. The ticket price is Final_Price, after the item discount.
                    If Category = "P1" Then
                        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                            sql = " Insert into Order_Buffer_P1_C1 (Client,Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type,Price)  values (@Client,@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service',@Price)"
                        Else
                            sql = " Insert into Order_Buffer_P1_C2 (Client,Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type,Price)  values (@Client,@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service',@Price)"
                        End If
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Client", T_Client_Name.Text)
                        Add_Text_Parameter(cmd, "@Due_Date", Due_Date)
                        Add_Text_Parameter(cmd, "@O_ID", O_ID)
                        Add_Text_Parameter(cmd, "@O_Date", Entry_date)
                        Add_Text_Parameter(cmd, "@Description", Description)
                        Add_Text_Parameter(cmd, "@Qty", Qty)
                        Add_Text_Parameter(cmd, "@Therapist", Therapist)
                        Add_Text_Parameter(cmd, "@Room", Room)
                        Add_Text_Parameter(cmd, "@Price", Final_Price)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        P1 += 1
                    ElseIf Category = "P2" Then
                        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                            sql = " Insert into Order_Buffer_P2_C1 (Client,Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type,Price)  values (@Client,@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service',@Price)"
                        Else
                            sql = " Insert into Order_Buffer_P2_C2 (Client,Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type,Price)  values (@Client,@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service',@Price)"
                        End If
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Client", T_Client_Name.Text)
                        Add_Text_Parameter(cmd, "@Due_Date", Due_Date)
                        Add_Text_Parameter(cmd, "@O_ID", O_ID)
                        Add_Text_Parameter(cmd, "@O_Date", Entry_date)
                        Add_Text_Parameter(cmd, "@Description", Description)
                        Add_Text_Parameter(cmd, "@Qty", Qty)
                        Add_Text_Parameter(cmd, "@Therapist", Therapist)
                        Add_Text_Parameter(cmd, "@Room", Room)
                        Add_Text_Parameter(cmd, "@Price", Final_Price)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        P2 += 1
                    ElseIf Category = "Barcode" Then
                        ' Z_Barcode is emptied for each Barcode line so it holds just this line's
                        ' tag data. Inside this block, the local Price shadows the form's Price
                        ' and carries Total_Price, while Weight carries the quantity.
                        sql = " delete Z_Barcode"
                        cmd = New SqlCommand(Sql, con)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        Dim Barcode As String = Item_Id
                        Dim Barcode_Description As String = Description
                        Dim Price As String = Total_Price
                        Dim Weight As String = Qty
                        Sql = "insert into Z_Barcode ( Barcode,Description,Price,Weight) values (@Barcode,@Description,@Price,@Weight
                                     )"
                        cmd = New SqlCommand(Sql, con)
                        Add_Text_Parameter(cmd, "@Barcode", Barcode)
                        Add_Text_Parameter(cmd, "@Description", Barcode_Description)
                        Add_Text_Parameter(cmd, "@Price", Price)
                        Add_Text_Parameter(cmd, "@Weight", Weight)
                        cmd.Transaction = transaction
                        cmd.ExecuteNonQuery()
                        ' The monitor form is shown while the transaction is still uncommitted,
                        ' before later rows are processed.
                        PrintJobStatusMonitor.Receiver = "Scale Tag1"
                        PrintJobStatusMonitor.Show()
                    End If

                End If
                ' The loop ends when l equals Rows.Count, so every row from 0 to Count - 1 is
                ' processed once.
                l += 1
            Loop Until l = DG_Submit_Order.Rows.Count

            ' Clears the pending Order_Buffer rows for this counter. It uses the form's own
            ' Counter, while the Order_Details insert took Frm_Main.Counter.
            sql = "Delete Order_Buffer where counter=@Counter"
            cmd = New SqlCommand(Sql, con)
            Add_Text_Parameter(cmd, "@Counter", Counter)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' Nothing written above is kept until this commit succeeds, so an order is saved
            ' either whole or not at all.
            transaction.Commit()

        Catch ex As Exception
            ' Rollback also restores the buffer rows deleted at the start. Transaction_Failed "1"
            ' then skips all printing below.
            If (transaction IsNot Nothing) Then transaction.Rollback()
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            ' The connection is closed after the commit too. The print routines rely on
            ' SqlDataAdapter.Fill opening and closing a closed connection itself.
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        If Transaction_Failed = "0" Then
            ' Category is cleared so that the last row's category does not carry over into later
            ' form logic.
            Category = ""
            Try
                ' The connection string is reapplied from app settings before the reload and print
                ' queries reuse con.
                con.ConnectionString = ConfigurationManager.AppSettings.Get("Connectionstring")
                ' O_ID is switched to O_ID_1 before the order items and buffer views are reloaded.
                O_ID = O_ID_1
                Call Load_Order_Items()
                Call Load_Order_Buffer()
                ' Service_Print_Count sets how many copies of each ticket report print, at least
                ' one. Its text must convert to an integer.
                If P1 > 0 Then

                    ' The P1 report must match the buffer written above: the C1 table with
                    ' appointments on, the C2 table otherwise.
                    If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                        Dim i1 As Integer = 0
                        Do
                            Call Print_P1_C1()
                            i1 += 1
                        Loop Until i1 >= CInt(Frm_Main.Service_Print_Count.Trim())
                    Else
                        Dim i1 As Integer = 0
                        Do
                            Call Print_P1_C2()
                            i1 += 1
                        Loop Until i1 >= CInt(Frm_Main.Service_Print_Count.Trim())

                    End If


                End If

                ' P2 tickets always go through Print_P2_C1, which picks its own table from the
                ' Appointment setting.
                If P2 > 0 Then

                    Dim i1 As Integer = 0
                    Do
                        Call Print_P2_C1()
                        i1 += 1
                    Loop Until i1 >= CInt(Frm_Main.Service_Print_Count.Trim())
                End If
                ' Set only when the reloads and prints all finish. The empty Catch ignores any
                ' print or reload error, because the order is already committed.
                Order_Buffer_Flag = 1
            Catch
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Fills the typed DataSet1 from the C1 P1 buffer under the table name CR_P1_C1.rpt expects,
    ''' then prints it on Printer_Orders_1. Frm_Main.Crystal_Report is joined directly to the file
    ''' name, so it must end with a path separator.
    ''' </summary>
    Sub Print_P1_C1()
        Dim adp As New SqlDataAdapter

        adp.SelectCommand = New SqlCommand
        adp.SelectCommand.Connection = con
        adp.SelectCommand.CommandText = "select * from Order_Buffer_P1_C1 "
        Dim ds As DataSet = New DataSet1
        adp.Fill(ds, "Order_Buffer_P1_C1")
        Using Report As New ReportDocument
            Report.Load(Frm_Main.Crystal_Report & "CR_P1_C1.rpt")
            Report.SetDataSource(ds)
            Report.Refresh()
            Dim MyPrinter As New Printing.PrinterSettings
            Dim MyPage As New Printing.PageSettings
            MyPrinter.PrinterName = Frm_Main.Printer_Orders_1
            ' Passing False keeps the page settings stored in the report rather than applying
            ' MyPage.
            Report.PrintToPrinter(MyPrinter, MyPage, False)
            ' The report is disposed and closed here, and the Using block disposes it again at End
            ' Using.
            If Not (Report Is Nothing) Then
                Report.Dispose()
                Report.Close()
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Prints the P2 tickets on Printer_Orders_2 from the buffer Submit_Order wrote:
    ''' Order_Buffer_P2_C1 with appointments on, Order_Buffer_P2_C2 without.
    ''' </summary>
    Sub Print_P2_C1()
        Dim adp As New SqlDataAdapter

        adp.SelectCommand = New SqlCommand
        adp.SelectCommand.Connection = con
        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            adp.SelectCommand.CommandText = "select * from Order_Buffer_P2_C1 "
        Else
            adp.SelectCommand.CommandText = "select * from Order_Buffer_P2_C2 "
        End If
        Dim ds As DataSet = New DataSet1
        ' The rows are loaded under the table name Order_Buffer_P2_C1 even when read from the C2
        ' table, so CR_P2_C1.rpt binds to the same table name in both modes.
        adp.Fill(ds, "Order_Buffer_P2_C1")
        Using Report As New ReportDocument
            Report.Load(Frm_Main.Crystal_Report & "CR_P2_C1.rpt")
            Report.SetDataSource(ds)
            Report.Refresh()
            Dim MyPrinter As New Printing.PrinterSettings
            Dim MyPage As New Printing.PageSettings
            MyPrinter.PrinterName = Frm_Main.Printer_Orders_2
            Report.PrintToPrinter(MyPrinter, MyPage, False)
            If Not (Report Is Nothing) Then
                Report.Dispose()
                Report.Close()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Same steps as Print_P1_C1, but for the non-appointment buffer Order_Buffer_P1_C2 and report
    ''' CR_P1_C2.rpt. It prints on the same Printer_Orders_1.
    ''' </summary>
    Sub Print_P1_C2()
        Dim adp As New SqlDataAdapter

        adp.SelectCommand = New SqlCommand
        adp.SelectCommand.Connection = con
        adp.SelectCommand.CommandText = "select * from Order_Buffer_P1_C2 "
        Dim ds As DataSet = New DataSet1
        adp.Fill(ds, "Order_Buffer_P1_C2")
        Using Report As New ReportDocument
            Report.Load(Frm_Main.Crystal_Report & "CR_P1_C2.rpt")
            Report.SetDataSource(ds)
            Report.Refresh()
            Dim MyPrinter As New Printing.PrinterSettings
            Dim MyPage As New Printing.PageSettings
            MyPrinter.PrinterName = Frm_Main.Printer_Orders_1
            Report.PrintToPrinter(MyPrinter, MyPage, False)
            If Not (Report Is Nothing) Then
                Report.Dispose()
                Report.Close()
            End If
        End Using
    End Sub
End Class
