' Prepares the sales report form when it loads and, when Receiver_Email holds one of four report
' keys, produces that report and hands it to the print routine. It first applies language, layout,
' access rights and configuration switches to the form's controls. Next it fills the lookup combo
' boxes, each from its own query. Every query goes through the shared fields con, sql, cmd and
' adp, and each result is first bound to the DG_Drop grid before its rows are copied out. In
' report mode the result goes into DG, the totals are summed into text boxes, and B_Print_Click is
' called last so it sees the filled grid, the totals and Receiver.
Imports System.Configuration
Imports System.Data.SqlClient
Partial Public Class Frm_Reports_Sales
    Inherits Form


    ''' <summary>
    ''' Runs once per load. All of the lookup and report work happens here, so nothing in the form
    ''' has data until this handler has finished.
    ''' </summary>
    Private Sub Frm_Report_Sales_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

        ' Runs before any caption is set below, so the assignments to L_General3 and L_General4
        ' that follow are not overwritten by the language switch.
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        POS.ControlCustomizer.LayoutConfigFromMain(Me)


        ' A single connection is kept in the shared con field. Every later query opens it just
        ' before its fill and closes it straight after, so it must be closed again before the next
        ' Open.
        con = New SqlConnection
        ' Takes the first appSettings entry by position, not by key, so that entry's place in the
        ' config file decides which database is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)

        L_General3.Text = Frm_Main.General3
        L_General4.Text = Frm_Main.General4


        ' Access right values "0" and "4" lock both date pickers, so those users can't change the
        ' report date range.
        If Frm_Login.T_Access_Right.Text = "0" Or Frm_Login.T_Access_Right.Text = "4" Then
            DTP_From.Enabled = False
            DTP_TO.Enabled = False

        End If

        ' A missing "Stock" key makes Get return Nothing, which does not equal "True", so the
        ' category label and combo stay hidden.
        If ConfigurationManager.AppSettings.Get("Stock") = "True" Then
            L_Category.Visible = True
            CB_Category.Visible = True
        Else
            L_Category.Visible = False
            CB_Category.Visible = False
        End If

        ' Both employee buttons are shown whatever the configuration says.
        B_Employee.Visible = True
        B_Employee2.Visible = True

        ' As with Stock, any value other than the exact text "True", or a missing key, hides the
        ' therapist and room buttons.
        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then

            B_Therapist.Visible = True
            B_Room.Visible = True
        Else

            B_Therapist.Visible = False
            B_Room.Visible = False
        End If

        ' Only the exact text "1024x768" narrows DG to 769 pixels and moves both button panels to
        ' x = 771, just right of the grid. Any other resolution keeps the designer layout.
        If ConfigurationManager.AppSettings.Get("Screen Resolution") = "1024x768" Then

            DG.Width = 769

            P_Buttons1.Location = New Point(771, 7)
            P_Buttons2.Location = New Point(771, 230)
        End If


        CB_Supplier.Items.Clear()
        ' Rows whose delete_Flag is not '0' are left out, so deleted suppliers never appear in the
        ' list.
        sql = " select Name FROM Suppliers where delete_Flag='0' order by Name asc"


        ' Each lookup follows the same steps: build the command, open, fill a new DataTable,
        ' close, bind the table to DG_Drop, then copy column 0 of every grid row into a combo box.
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Supplier As DataTable
        DT_Supplier = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Supplier)
        con.Close()
        ' DG_Drop is used only as a staging grid. Each new binding replaces the table from the
        ' previous lookup, so each copy loop must run before the next query rebinds it.
        DG_Drop.DataSource = DT_Supplier
        Try

            ' If reading or converting a cell throws, the empty Catch stops the loop at that row.
            ' The combo keeps the items added so far, and loading carries on.
            For X As Int16 = 0 To DG_Drop.Rows.Count - 1
                CB_Supplier.Items.Add(DG_Drop.Item(0, X).Value.ToString)

            Next
        Catch ex As Exception

        End Try

        ' Only this lookup has an outer Try. A failed query or fill lands in the Catch, which
        ' closes the connection so the next Open does not meet an already open connection.
        Try
            Dim DT_Source As DataTable

            CB_Category.Items.Clear()
            sql = "Select Source
        FROM Setup_Source 
            Order by Source asc  "

            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            DT_Source = New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT_Source)
            con.Close()
            DG_Drop.DataSource = DT_Source

            Try

                For X As Int16 = 0 To DG_Drop.Rows.Count - 1
                    ' Source names from Setup_Source go into CB_Source, even though CB_Category
                    ' was the box cleared above.
                    CB_Source.Items.Add(DG_Drop.Item(0, X).Value.ToString)

                Next
            Catch ex As Exception

            End Try
        Catch ex As Exception
            con.Close()
        End Try

        ' Clearing again here leaves CB_Category holding only the categories loaded next.
        CB_Category.Items.Clear()


        ' Only categories with Delete_Flag '0' are listed, sorted by name.
        sql = " select Item_category FROM Setup_Category Where Delete_Flag ='0' order by Item_Category asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Category As DataTable
        DT_Category = New DataTable



        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Category)
        con.Close()
        DG_Drop.DataSource = DT_Category

        Try

            For X As Int16 = 0 To DG_Drop.Rows.Count - 1

                CB_Category.Items.Add(DG_Drop.Item(0, X).Value.ToString)


            Next


        Catch ex As Exception

        End Try


        ' Warehouses are filtered by delete flag in the same way as suppliers and categories.
        sql = " select Warehouse FROM setup_Warehouses where delete_Flag='0' order by warehouse asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Warehouse As DataTable
        DT_Warehouse = New DataTable



        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Warehouse)
        con.Close()
        DG_Drop.DataSource = DT_Warehouse


        Try
            For X As Int16 = 0 To DG_Drop.Rows.Count - 1
                CB_Warehouse.Items.Add(DG_Drop.Item(0, X).Value.ToString)
            Next


        Catch ex As Exception

        End Try

        CB_General4.Items.Clear()

        ' Setup_General4 and Setup_General3 are read with no delete filter, so every row appears.
        ' Their captions were set earlier from Frm_Main.General4 and General3.
        sql = " select General FROM Setup_General4 order by General asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_General4 As DataTable
        DT_General4 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_General4)
        con.Close()
        DG_Drop.DataSource = DT_General4
        Try

            For X As Int16 = 0 To DG_Drop.Rows.Count - 1
                CB_General4.Items.Add(DG_Drop.Item(0, X).Value.ToString)

            Next
        Catch ex As Exception

        End Try

        CB_General3.Items.Clear()
        sql = " select General FROM Setup_General3 order by General asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_General3 As DataTable
        DT_General3 = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_General3)
        con.Close()
        DG_Drop.DataSource = DT_General3
        Try

            For X As Int16 = 0 To DG_Drop.Rows.Count - 1
                CB_General3.Items.Add(DG_Drop.Item(0, X).Value.ToString)

            Next
        Catch ex As Exception

        End Try

        CB_Therapist.Items.Clear()

        ' Therapists are loaded whatever the Appointment setting is. Only the buttons above depend
        ' on that setting.
        sql = " select Therapist FROM Setup_Therapists Where Delete_Flag ='0' order by Therapist asc"
        cmd = New SqlCommand(sql, con)
        adp = New SqlDataAdapter(cmd)
        Dim DT_Therapist As DataTable
        DT_Therapist = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT_Therapist)
        con.Close()
        DG_Drop.DataSource = DT_Therapist
        Try

            For X As Int16 = 0 To DG_Drop.Rows.Count - 1
                CB_Therapist.Items.Add(DG_Drop.Item(0, X).Value.ToString)


            Next
        Catch ex As Exception

        End Try

        ' The match must be exact. If Receiver_Email holds none of the four keys, no report is run
        ' and DG keeps whatever it had.
        If Receiver_Email = "EMAIL REPORT GROUP" Then
            Receiver = "Sales Groups"
            ' Sales lines are summed per description and type. Each line's after-discount value is
            ' Final_PRICE less the order's percentage discount: 200 at 10% gives 200 - 200*0.01*10
            ' = 180. Returns are grouped by description with type 'RETURN', and only their
            ' after-discount sum is negated, so it counts against the sales total. Their qty and
            ' price sums stay positive.
            sql = " select OD.DESCRIPTION,sum(od.qty) as [QTY],sum(Od.Final_PRICE) AS [TOTAL PRICE], round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],TYPE  " & _
            " from Order_Main O, Order_Details OD where  " & _
            " OD.O_Date=o.O_Date " & _
            " and od.O_ID=o.O_ID and od.delete_flag ='0' " & _
            " and o.delete_flag='0'  and o.Operation_Day = @Operation_Day and o.Operation_Day_Order_ID= @Operation_Day_Order_ID group by od.description, Type" & _
            " Union all Select Description,sum(sd.qty),sum(sd.Final_PRICE),round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1),'RETURN' from Order_return_details sd,Order_return SC where " & _
            " sc.return_number=sd.return_number and sd.delete_flag='0'  " & _
            " and sc.Operation_Day = @Operation_Day and sc.Operation_Day_Order_ID= @Operation_Day_Order_ID " & _
            " group by sd.description"

            cmd = New SqlCommand(sql, con)
            ' Both filters come from the main form, so this report covers only the current
            ' operation day and its order-ID value.
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)

            adp = New SqlDataAdapter(cmd)
            Dim DT1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()

            adp.Fill(DT1)
            con.Close()
            DG.DataSource = DT1

            Try
                ' The running total lives in T_CASH.Text itself. Each pass parses the text with
                ' CDbl, adds column 3 (TOTAL AFTER DISCOUNT) and writes the Double back as text.
                ' For example, a 180 sale and a -50 return give 130.
                T_CASH.Text = "0"
                For X As Int16 = 0 To DG.Rows.Count - 1
                    ' If a cell can't be converted, the empty Catch leaves T_CASH at the partial
                    ' sum reached so far.
                    T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(3, X).Value.ToString)
                Next
            Catch ex As Exception

            End Try
            ' The "Standard" style shows the total with thousands separators and two decimals, but
            ' only after all the summing is done, since CDbl must keep parsing the unformatted
            ' text inside the loop.
            T_CASH.Text = Format(T_CASH.Text, "Standard")


            ' Called with Nothing for sender and e, and only after DG, T_CASH and Receiver are all
            ' set.
            B_Print_Click(Nothing, Nothing)

        End If


        If Receiver_Email = "EMAIL REPORT GROUP Management" Then
            Receiver = "Sales Groups"
            ' The same grouped query as the branch above, but filtered only by Operation_Day.
            ' Orders from every order-ID value on that day are combined.
            sql = " select OD.DESCRIPTION,sum(od.qty) as [QTY],sum(Od.Final_PRICE) AS [TOTAL PRICE], round(SUM((od.Final_PRICE - (od.Final_PRICE * 0.01* o.discount))),2) as [TOTAL AFTER DISCOUNT],TYPE  " & _
            " from Order_Main O, Order_Details OD where  " & _
            " OD.O_Date=o.O_Date " & _
            " and od.O_ID=o.O_ID and od.delete_flag ='0' " & _
            " and o.delete_flag='0'  and o.Operation_Day = @Operation_Day " & _
            " group by od.description, Type" & _
            " Union all Select Description,sum(sd.qty),sum(sd.Final_PRICE),round(SUM((sd.final_price -(sd.final_price *sc.discount *0.01))),2) *(-1),'RETURN' from Order_return_details sd,Order_return SC where " & _
            " sc.return_number=sd.return_number and sd.delete_flag='0'  " & _
            " and sc.Operation_Day = @Operation_Day  " & _
            " group by sd.description"
            cmd = New SqlCommand(sql, con)
            ' The day is read as text from the management form's date picker, so its display
            ' format must be one the server can compare with Operation_Day.
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_End_Day_Management.DTP_Operation_Day.Text)

            adp = New SqlDataAdapter(cmd)
            Dim DT1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()

            adp.Fill(DT1)
            con.Close()
            DG.DataSource = DT1

            Try
                T_CASH.Text = "0"
                For X As Int16 = 0 To DG.Rows.Count - 1
                    T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(3, X).Value.ToString)
                Next
            Catch ex As Exception

            End Try
            T_CASH.Text = Format(T_CASH.Text, "Standard")


            B_Print_Click(Nothing, Nothing)

        End If
        If Receiver_Email = "EMAIL REPORT DETAILS" Then
            Receiver = "Sales Details"

            ' Five row sets are joined with UNION ALL: stock sales with Stock category and
            ' barcode, non-stock sales with blanks in those columns, stock and non-stock returns,
            ' and vouchers. Column names come from the first SELECT, so every later SELECT must
            ' keep the same 18-column order. Sales with total 250, final 200 and a 10% order
            ' discount give After Discount 180 and DISCOUNTED AMOUNT 20 + 50 = 70. A cost of 12 ×
            ' 10 units gives Cost Price 120 and Revenue 60. Return rows negate their amounts,
            ' price and qty, but not the two discount percentages. Voucher rows put the amount in
            ' each money column, with qty '1' and cost '0'.
            sql = "select   C.Name, o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode   " & _
                 "  from Order_Main O, Order_Details OD, Stock S , Clients C where  " & _
                 "C.ID = O.C_ID and " & _
                 "  S.id = od.Item_id " & _
                 " and od.O_ID=o.O_ID and  OD.O_Date=o.O_Date  " & _
                 " and od.delete_flag ='0' and o.Operation_Day = @Operation_Day and o.Operation_Day_Order_ID= @Operation_Day_Order_ID and o.delete_flag='0'  and od.Type='STOCK'" & _
                 "union all " & _
                 "select  C.Name,  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],''   " & _
                 "  from Order_Main O, Order_Details OD , Clients C where  " & _
                 "C.ID = O.C_ID and " & _
                 "   OD.O_Date=o.O_Date " & _
                 " and od.O_ID=o.O_ID and od.delete_flag ='0' and o.Operation_Day = @Operation_Day and o.Operation_Day_Order_ID= @Operation_Day_Order_ID and o.delete_flag='0'  and od.Type <> 'STOCK' " & _
                 " Union All " & _
                   " Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode " & _
                   " from Order_return_details sd,Order_return SC, Order_Details OD , Stock S , Clients C where " & _
                   " C.ID = sc.C_ID and  " & _
                   " S.id=od.Item_id And " & _
                   " OD.ID=sd.OD_ID  And sc.return_number=sd.return_number And sd.delete_flag='0' and sc.Operation_Day = @Operation_Day and sc.Operation_Day_Order_ID= @Operation_Day_Order_ID and od.Type='STOCK'" & _
                   " Union All " & _
                    " Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'', od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),'' " & _
                   " from Order_return_details sd,Order_return SC, Order_Details OD  , Clients C where " & _
                   " C.ID = sc.C_ID and   " & _
                   "  OD.ID=sd.OD_ID And sc.return_number=sd.return_number  And sd.delete_flag='0' and sc.Operation_Day = @Operation_Day and sc.Operation_Day_Order_ID= @Operation_Day_Order_ID and od.Type <>'STOCK'" & _
                  " Union All " & _
                  " Select  C.Name,  V.ID, V.Entry_Date,'0', V.Reference,V.Amount, '1',v.Amount, '0', V.Amount,'0',V.Amount,'0','Voucher','','0', V.Amount,'' " & _
                    " from  Vouchers V  , Clients C where " & _
                    " C.ID = v.C_ID_From and   " & _
                    "  v.delete_flag='0' and v.Operation_Day = @Operation_Day and v.Operation_Day_Order_ID= @Operation_Day_Order_ID "


            cmd = New SqlCommand(sql, con)
            ' Return rows take their cost from the original order line found through OD_ID.
            ' Voucher rows take the payer from C_ID_From.
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_Main.T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)


            adp = New SqlDataAdapter(cmd)
            Dim DT2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT2)
            con.Close()
            DG.DataSource = DT2
            ' Hides Total_Price (7) and Item_Discount (8). The integer 0 converts to False. The
            ' loop below still reads other columns by position, so it depends on this column
            ' order.
            DG.Columns(7).Visible = 0
            DG.Columns(8).Visible = 0

            Try
                ' All five totals are reset before the loop, so running the report again never
                ' adds onto old values.
                T_CASH.Text = "0"

                T_Total_Qty.Text = "0"
                T_Discounted_Amounts.Text = "0"

                T_Total_Cost.Text = "0"
                T_Total_Revenue.Text = "0"


                For X As Int16 = 0 To DG.Rows.Count - 1
                    ' Indexes match the query's column order: 6 Qty, 11 After Discount, 12
                    ' DISCOUNTED AMOUNT, 15 Cost Price and 16 Revenue. Return rows hold negative
                    ' values, so they lower every total.
                    T_Total_Qty.Text = CDbl(T_Total_Qty.Text) + CDbl(DG.Item(6, X).Value.ToString)

                    T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(11, X).Value.ToString)
                    T_Discounted_Amounts.Text = CDbl(T_Discounted_Amounts.Text) + CDbl(DG.Item(12, X).Value.ToString)

                    T_Total_Cost.Text = CDbl(T_Total_Cost.Text) + CDbl(DG.Item(15, X).Value.ToString)
                    T_Total_Revenue.Text = CDbl(T_Total_Revenue.Text) + CDbl(DG.Item(16, X).Value.ToString)

                    ' A negative Final_Price marks a return row in yellow with black text. CInt
                    ' rounds first, so a value like -0.4 becomes 0 and is not marked. Voucher rows
                    ' are positive and stay unmarked.
                    If CInt(DG.Item(9, X).Value.ToString) < 0 Then

                        DG.Rows(X).DefaultCellStyle.BackColor = Color.Yellow
                        DG.Rows(X).DefaultCellStyle.ForeColor = Color.Black
                    End If
                Next
            Catch ex As Exception

            End Try
            ' Only cash and discounted amounts get the Standard style. Qty, cost and revenue keep
            ' the plain text produced by the additions.
            T_CASH.Text = Format(T_CASH.Text, "Standard")
            T_Discounted_Amounts.Text = Format(T_Discounted_Amounts.Text, "Standard")


            ' Printing comes last, once the grid, all five totals and Receiver = "Sales Details"
            ' are set.
            B_Print_Click(Nothing, Nothing)

        End If
        ' Management version of the details report. It builds the same 18 columns, and the loop
        ' below reads them by the same indexes.
        If Receiver_Email = "EMAIL REPORT DETAILS Management" Then
            Receiver = "Sales Details"

            ' Sales and returns are filtered by the day chosen on Frm_End_Day_Management, across
            ' all shifts. Vouchers are filtered by the same day.
            sql = "select   C.Name, o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,S.Category,od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],S.Barcode   " & _
    "  from Order_Main O, Order_Details OD, Stock S , Clients C where  " & _
    "C.ID = O.C_ID and " & _
   "  S.id = od.Item_id and  OD.O_Date=o.O_Date " & _
    " and od.O_ID=o.O_ID " & _
   " and od.delete_flag ='0' and o.Operation_Day = @Operation_Day " & _
   " and o.delete_flag='0'  and od.Type='STOCK'" & _
    "union all " & _
    "select  C.Name,  o.I_ID as [Invoice#],O.O_Date as [Date],o.O_ID as [Order#],od.Description,Price, od.Qty, od.Total_Price, od.Item_Discount, od.Final_Price,o.Discount,round((od.final_price -(od.final_price *o.discount *0.01)),2) as [After Discount],round((((od.final_price)* 0.01 * o.discount )+ (od.total_price-od.final_price) ),2) as [DISCOUNTED AMOUNT],od.TYPE,'',od.Cost_Price*od.Qty as [Cost Price],round((od.final_price -(od.final_price *o.discount *0.01)),2) - round(od.Cost_Price*od.Qty,2) as [Revenue],''   " & _
    "  from Order_Main O, Order_Details OD , Clients C where  " & _
                    "C.ID = O.C_ID and" & _
   "    OD.O_Date=o.O_Date " & _
                   " and od.delete_flag ='0'  and od.O_ID=o.O_ID and o.Operation_Day = @Operation_Day " & _
    " and o.delete_flag='0'  and od.Type <> 'STOCK' " & _
    " Union All " & _
 " Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,sd.Category, od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),S.Barcode " & _
    " from Order_return_details sd,Order_return SC, Order_Details OD , Stock S , Clients C where " & _
                 " C.ID = sc.C_ID and  " & _
                   " S.id=od.Item_id And " & _
  " OD.ID=sd.OD_ID  And sc.return_number=sd.return_number And sd.delete_flag='0' and sc.Operation_Day = @Operation_Day " & _
                 " and od.Type='STOCK'" & _
  " Union All " & _
    " Select   C.Name, sd.Return_Number, sd.Entry_Date,sd.Invoice_Number, sd.Description,sd.Price *(-1), sd.Qty*(-1),sd.Total_Price*(-1), sd.Item_Discount, sd.Final_Price*(-1),sc.Discount,round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) *(-1),round((((sd.final_price)* 0.01 * sc.discount )+ (sd.total_price-sd.final_price) ),2)*(-1),sd.TYPE,'', od.Cost_Price*sd.Qty*(-1), (round((sd.final_price -(sd.final_price *sc.discount *0.01)),2) - od.Cost_Price*sd.qty)*(-1),'' " & _
    " from Order_return_details sd,Order_return SC, Order_Details OD  , Clients C where " & _
                 " C.ID = sc.C_ID and   " & _
                    "  OD.ID=sd.OD_ID And sc.return_number=sd.return_number  And sd.delete_flag='0' and sc.Operation_Day = @Operation_Day " & _
                 " and od.Type <>'STOCK'" & _
    " Union All " & _
    " Select  C.Name,  V.ID, V.Entry_Date,'0', V.Reference,V.Amount, '1',v.Amount, '0', V.Amount,'0',V.Amount,'0','Voucher','','0', V.Amount,'' " & _
      " from  Vouchers V  , Clients C where " & _
          " C.ID = v.C_ID_From and   " & _
    "  v.delete_flag='0' and v.Operation_Day = @Operation_Day "


            cmd = New SqlCommand(sql, con)
            ' The day comes from the management form.
            cmd.Parameters.AddWithValue("@Operation_Day", Frm_End_Day_Management.DTP_Operation_Day.Text)


            adp = New SqlDataAdapter(cmd)
            ' The query text differs from the per-shift branch only in its filters, so the hidden
            ' columns, totals and highlighting work the same way.
            Dim DT2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT2)
            con.Close()
            DG.DataSource = DT2
            ' Column positions 7 and 8 are the same as above, because both queries share the first
            ' SELECT's column list.
            DG.Columns(7).Visible = 0
            DG.Columns(8).Visible = 0

            Try
                T_CASH.Text = "0"

                T_Total_Qty.Text = "0"
                T_Discounted_Amounts.Text = "0"

                T_Total_Cost.Text = "0"
                T_Total_Revenue.Text = "0"


                ' The totals are accumulated in the same text-parsing way as the per-shift details
                ' branch, across every shift of the chosen day.
                For X As Int16 = 0 To DG.Rows.Count - 1
                    T_Total_Qty.Text = CDbl(T_Total_Qty.Text) + CDbl(DG.Item(6, X).Value.ToString)

                    T_CASH.Text = CDbl(T_CASH.Text) + CDbl(DG.Item(11, X).Value.ToString)
                    T_Discounted_Amounts.Text = CDbl(T_Discounted_Amounts.Text) + CDbl(DG.Item(12, X).Value.ToString)

                    T_Total_Cost.Text = CDbl(T_Total_Cost.Text) + CDbl(DG.Item(15, X).Value.ToString)
                    T_Total_Revenue.Text = CDbl(T_Total_Revenue.Text) + CDbl(DG.Item(16, X).Value.ToString)

                    ' Return rows are highlighted by the same negative Final_Price test, with the
                    ' same CInt rounding.
                    If CInt(DG.Item(9, X).Value.ToString) < 0 Then

                        DG.Rows(X).DefaultCellStyle.BackColor = Color.Yellow
                        DG.Rows(X).DefaultCellStyle.ForeColor = Color.Black
                    End If
                Next
            Catch ex As Exception

            End Try
            ' Formatting waits until after the loop, because CDbl must parse the unformatted
            ' running totals while summing.
            T_CASH.Text = Format(T_CASH.Text, "Standard")
            T_Discounted_Amounts.Text = Format(T_Discounted_Amounts.Text, "Standard")


            ' Receiver was set to "Sales Details" at the top of this branch, so printing sees the
            ' same label as the per-shift report.
            B_Print_Click(Nothing, Nothing)

        End If
    End Sub


End Class
