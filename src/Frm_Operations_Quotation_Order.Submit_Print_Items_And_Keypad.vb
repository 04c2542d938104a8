' Writes each row of DG_Submit_Order to Quotation_Details. Depending on the row's package flag and
' Category, it also writes to Package_Management, one of the Order_Buffer print tables or
' Z_Barcode. It then reloads the saved lines into DG_Details and prints the buffers through
' Crystal Reports. The "Appointment" app setting picks the C1 or C2 buffer tables when they are
' cleared, filled and printed, so Submit_Order and the Print_ methods have to test it the same
' way. Most statements build a new shared cmd, add values through Add_Parameter, and open and
' close con around their own run. The rest is the numeric keypad feeding T_Item_Qty and the
' handler that loads a clicked DG_Details line into the discount panel.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Configuration


Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form

    Sub Submit_Order()

        ' Both P1 and P2 buffers are emptied before any row is read, so the reports printed at the
        ' end hold only this submission's service lines.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            sql = "Delete Order_Buffer_P1_C1 "
        Else
            sql = "Delete Order_Buffer_P1_C2 "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()



        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            sql = "Delete Order_Buffer_P2_C1 "
        Else
            sql = "Delete Order_Buffer_P2_C2 "
        End If
        cmd = New SqlClient.SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        Dim i As Int16
        ' P1 and P2 count the rows written to each buffer. After the loop they decide whether
        ' Print_P1_* and Print_P2_C1 run, so a buffer that was cleared but got no rows is not
        ' printed.
        P1 = 0
        P2 = 0
        For i = 0 To DG_Submit_Order.Rows.Count - 1 Step +1

            ' Grid columns are read by position: 1 to 7, then 9 to 27, with column 8 not read, and
            ' Warehouse at 26 after the two VAT columns. Reordering the grid's columns changes
            ' which value lands in which field.
            Description = DG_Submit_Order.Item(1, i).Value.ToString
            Price = DG_Submit_Order.Item(2, i).Value.ToString
            Qty = DG_Submit_Order.Item(3, i).Value.ToString
            Total_Price = DG_Submit_Order.Item(4, i).Value.ToString
            Item_Discount = DG_Submit_Order.Item(5, i).Value.ToString
            Final_Price = DG_Submit_Order.Item(6, i).Value.ToString
            Category = DG_Submit_Order.Item(7, i).Value.ToString
            Item_Id = DG_Submit_Order.Item(9, i).Value.ToString
            TYPE = DG_Submit_Order.Item(10, i).Value.ToString
            Cost_Price = DG_Submit_Order.Item(11, i).Value.ToString
            Therapist_Id = DG_Submit_Order.Item(12, i).Value.ToString
            Room_ID = DG_Submit_Order.Item(13, i).Value.ToString
            Predefined_Package = DG_Submit_Order.Item(14, i).Value.ToString.Trim
            Number_Of_Sessions = DG_Submit_Order.Item(15, i).Value.ToString
            Invoice_Display_Flag = DG_Submit_Order.Item(16, i).Value.ToString.Trim
            Link_Account = DG_Submit_Order.Item(17, i).Value.ToString.Trim
            Service_A_ID = DG_Submit_Order.Item(18, i).Value.ToString.Trim
            Account_Action = DG_Submit_Order.Item(19, i).Value.ToString.Trim
            Link_Stock = DG_Submit_Order.Item(20, i).Value.ToString.Trim
            Service_Barcode = DG_Submit_Order.Item(21, i).Value.ToString.Trim
            Action_Amount = DG_Submit_Order.Item(22, i).Value.ToString
            Original_Unit_Price = DG_Submit_Order.Item(23, i).Value.ToString
            Warehouse = DG_Submit_Order.Item(26, i).Value.ToString
            VAT_Percentage = DG_Submit_Order.Item(24, i).Value.ToString
            VAT_AMOUNT = DG_Submit_Order.Item(25, i).Value.ToString
            UOM = DG_Submit_Order.Item(27, i).Value.ToString

            ' Empty cells get defaults: "0" for the numeric ids and flags, "1" for the display
            ' flag, "pc" for UOM, CB_Warehouse's text for the warehouse, and Price for the
            ' original price. For example, Price "12.5" with an empty original price stores 12.5
            ' in both columns.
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
            ' Duration is not taken from the row, so every row gets the same due time. For
            ' example, Entry_date at 10:00 with Duration "30" gives 10:30. When Duration is empty,
            ' Due_Date keeps whatever it last held.
            If Duration <> "" Then
                Due_Date = CDate(Entry_date).AddMinutes(Duration)
            End If
            If Predefined_Package = "" Then
                Predefined_Package = "0"
            End If
            If Number_Of_Sessions = "" Then
                Number_Of_Sessions = "0"
            End If
            If Original_Unit_Price = "" Then
                Original_Unit_Price = Price
            End If
            If UOM = "" Then
                UOM = "pc"
            End If
            If Warehouse = "" Then
                Warehouse = CB_Warehouse.Text
            End If
            ' The VAT amount is zeroed only together with an empty percentage. A percentage that
            ' is set keeps the grid's amount unchanged.
            If VAT_Percentage = "" Then
                VAT_Percentage = "0"
                VAT_AMOUNT = "0"
            End If

            ' delete_flag is written as '0', which is the value Load_Order_Items filters on, so
            ' the new line shows up in the reload. Qty is sent to both qty and qty_R.
            sql = " Insert into Quotation_Details (UOM,Warehouse,Tenant,Employee,O_ID,Operation_day,Operation_Day_Order_id,
            Shift_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,qty_R,Total_Price,Item_Discount,
            Final_Price,Category,Therapist_Id, Room_ID,delete_flag,Type,Predefined_Package,Number_Of_Sessions,
        Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Service_Barcode,
            Action_Amount,Original_Unit_Price,VAT_Percentage,VAT_Amount) 
              values (@UOM,@Warehouse,@Tenant,@Employee,@O_ID,@Operation_Day,@Operation_Day_Order_ID,
             @Shift_ID,@O_Date,@Item_ID,@Description,@Price,@Cost_Price,@Qty,@Qty_R,
             @Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_ID,'0',@Type,
             @Predefined_Package,@Number_Of_Sessions,
             @Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,
             @Service_Barcode,@Action_Amount,
             @Original_Unit_Price,@VAT_Percentage,@VAT_Amount)"


            ' The appended SELECT SCOPE_IDENTITY() makes ExecuteScalar return the identity of the
            ' new Quotation_Details row. That id goes into OD_ID, and the package rows below use
            ' it as their link. The Finally closes con even if the insert fails, and the exception
            ' still leaves Submit_Order.
            cmd = New SqlClient.SqlCommand(sql & "; Select SCOPE_IDENTITY()", con)
            Add_Parameter("@UOM", UOM)
            Add_Parameter("@Warehouse", Warehouse)
            Add_Parameter("@Tenant", Frm_Main.Tenant)
            Add_Parameter("@Employee", Frm_Login.T_USER.Text.ToUpper)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@Operation_Day", Operation_Day)
            Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            Add_Parameter("@Shift_ID", Shift_ID)
            Add_Parameter("@O_Date", Entry_date)
            Add_Parameter("@Item_ID", Item_Id)
            Add_Parameter("@Description", Description)
            Add_Parameter("@Price", Price)
            Add_Parameter("@Cost_Price", Cost_Price)
            Add_Parameter("@Qty", Qty)
            Add_Parameter("@Qty_R", Qty)
            Add_Parameter("@Total_Price", Total_Price)
            Add_Parameter("@Item_Discount", Item_Discount)
            Add_Parameter("@Final_Price", Final_Price)
            Add_Parameter("@Category", Category)
            Add_Parameter("@Therapist_Id", Therapist_Id)
            Add_Parameter("@Room_ID", Room_ID)
            Add_Parameter("@Type", TYPE)
            Add_Parameter("@Predefined_Package", Predefined_Package)
            Add_Parameter("@Number_Of_Sessions", Number_Of_Sessions)
            Add_Parameter("@Invoice_Display_Flag", Invoice_Display_Flag.Trim)
            Add_Parameter("@Link_Account", Link_Account.Trim)
            Add_Parameter("@AC_ID", Service_A_ID)
            Add_Parameter("@Account_Action", Account_Action)
            Add_Parameter("@Link_Stock", Link_Stock.Trim)
            Add_Parameter("@Service_Barcode", Service_Barcode)
            Add_Parameter("@Action_Amount", Action_Amount.Trim)
            Add_Parameter("@Original_Unit_Price", Original_Unit_Price)
            Add_Parameter("@VAT_Percentage", VAT_Percentage)
            Add_Parameter("@VAT_Amount", VAT_AMOUNT)
            con.Open()
            Try
                OD_ID = cmd.ExecuteScalar()
            Finally
                con.Close()
            End Try

            ' A predefined package gets one Package_Management row per session, numbered from 1,
            ' with Consumed_Flag '0'. For example, Number_Of_Sessions "5" gives sessions 1 to 5,
            ' and "0" gives none. Package rows never reach the print buffers or the P1/P2 counts.
            If Predefined_Package.Trim = "1" Then

                Dim em As Int16

                For em = 1 To Number_Of_Sessions Step + 1

                    sql = " Insert into Package_Management (Warehouse,OD_ID,C_ID,Tenant,Employee,O_ID,Operation_day,Operation_Day_Order_id,Shift_ID,Entry_Date,Item_ID,description,Session_Number,Consumed_Flag,Delete_Flag) " _
                    & " values (@Warehouse,@OD_ID,@C_ID,@Tenant,@Employee,@O_ID,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@Entry_Date,@Item_ID,@Description,@Session_Number,'0','0')"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    Add_Parameter("@Warehouse", Warehouse)
                    Add_Parameter("@OD_ID", OD_ID)
                    Add_Parameter("@C_ID", C_ID)
                    Add_Parameter("@Tenant", Frm_Main.Tenant)
                    Add_Parameter("@Employee", Frm_Login.T_USER.Text.ToUpper)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@Operation_Day", Operation_Day)
                    Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
                    Add_Parameter("@Shift_ID", Shift_ID)
                    Add_Parameter("@Entry_Date", Entry_date)
                    Add_Parameter("@Item_ID", Item_Id)
                    Add_Parameter("@Description", Description)
                    Add_Parameter("@Session_Number", CStr(em))
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                Next

            Else

                ' Therapist_Id "0", including one defaulted from an empty cell, means no
                ' therapist, so the buffer gets an empty name. Otherwise the name is looked up and
                ' read back through DG_Temp's first cell.
                If Therapist_Id = "0" Then
                    Therapist = ""
                Else
                    sql = "Select Therapist from Setup_Therapists where Id=@Id"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    Add_Parameter("@Id", Therapist_Id)
                    adp = New SqlClient.SqlDataAdapter(cmd)
                    Dim dft As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dft)
                    con.Close()
                    DG_Temp.DataSource = dft
                    Therapist = DG_Temp.Item(0, 0).Value.ToString
                End If


                ' The room name is resolved the same way as the therapist: "0" gives an empty
                ' room, and any other id is looked up in Setup_Rooms.
                If Room_ID = "0" Then
                    Room = ""
                Else
                    sql = "Select Room from Setup_Rooms where Id=@Id"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    Add_Parameter("@Id", Room_ID)
                    adp = New SqlClient.SqlDataAdapter(cmd)
                    Dim dtr As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dtr)
                    con.Close()
                    DG_Temp.DataSource = dtr
                    Room = DG_Temp.Item(0, 0).Value.ToString
                End If

                ' Category chooses the print buffer: "P1" or "P2" adds a row with Type 'New
                ' Service' and bumps that counter, and "Barcode" prints a scale tag. Any other
                ' category is stored only in Quotation_Details.
                If Category = "P1" Then
                    If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then

                        sql = " Insert into Order_Buffer_P1_C1 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " _
                        & " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"
                    Else
                        sql = " Insert into Order_Buffer_P1_C2 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " _
                        & " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"

                    End If
                    cmd = New SqlClient.SqlCommand(sql, con)
                    Add_Parameter("@Due_Date", Due_Date)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@O_Date", Entry_date)
                    Add_Parameter("@Description", Description)
                    Add_Parameter("@Qty", Qty)
                    Add_Parameter("@Therapist", Therapist)
                    Add_Parameter("@Room", Room)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    P1 += 1

                ElseIf Category = "P2" Then
                    If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then

                        sql = " Insert into Order_Buffer_P2_C1 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " _
                        & " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"
                    Else

                        sql = " Insert into Order_Buffer_P2_C2 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " _
                        & " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"
                    End If
                    cmd = New SqlClient.SqlCommand(sql, con)
                    Add_Parameter("@Due_Date", Due_Date)
                    Add_Parameter("@O_ID", O_ID)
                    Add_Parameter("@O_Date", Entry_date)
                    Add_Parameter("@Description", Description)
                    Add_Parameter("@Qty", Qty)
                    Add_Parameter("@Therapist", Therapist)
                    Add_Parameter("@Room", Room)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    P2 += 1


                ElseIf Category = "Barcode" Then
                    'INSERT SCALE TAGS-------------------------------------------------------------
                    sql = " delete Z_Barcode"
                    ' Z_Barcode is emptied before each barcode row and refilled with only that
                    ' row, so it holds a single tag when the monitor opens. Item_Id goes in as
                    ' Barcode, Total_Price as Price and Qty as Weight. Several barcode rows each
                    ' repeat this clear, insert and show cycle.
                    cmd = New SqlClient.SqlCommand(sql, con)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    Dim Res1, Res2, Res3, Res4 As String
                    Res2 = Item_Id
                    Res3 = Description
                    Res1 = Qty ' this field is added to indicate that the stock is weighted
                    Res4 = Total_Price

                    sql = "insert into Z_Barcode ( Barcode,Description,Price,Weight) values (@Barcode,@Description,@Price,@Weight)"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    Add_Parameter("@Barcode", Res2)
                    Add_Parameter("@Description", Res3)
                    Add_Parameter("@Price", Res4)
                    Add_Parameter("@Weight", Res1)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                    ' Receiver is set before Show so that the monitor opens for the scale-tag job.
                    PrintJobStatusMonitor.Receiver = "Scale Tag1"

                    PrintJobStatusMonitor.Show()


                End If

            End If

        Next
        ' Only after every row is saved is the Order_Buffer entry matching Counter removed.
        sql = "Delete Order_Buffer where counter=@Counter"
        cmd = New SqlClient.SqlCommand(sql, con)
        Add_Parameter("@Counter", Counter)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Category is a shared field, so clearing it stops the last row's category from carrying
        ' into later code.
        Category = ""
        ' The Catch reports any failure in reloading or printing. Order_Buffer_Flag is set to
        ' 1 only when all of it succeeds.
        Try

            ' The connection string is reloaded from the app settings before the reload and
            ' printing.
            con.ConnectionString = ConfigurationManager.AppSettings.Get("Connectionstring")

            ' Load_Order_Items filters on O_ID, so O_ID is switched to O_ID_1 first.
            O_ID = O_ID_1
            Load_Order_Items()
            Load_Order_Buffer()

            If P1 > 0 Then


                ' The P1 report and its table follow the same Appointment test that chose the
                ' buffer filled above.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                    Print_P1_C1()

                Else
                    Print_P1_C2()


                End If

            End If

            If P2 > 0 Then


                ' P2 always goes through Print_P2_C1, which picks the C1 or C2 table on its own.
                Print_P2_C1()

            End If

            Order_Buffer_Flag = 1

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try


    End Sub
    ''' <summary>
    ''' Fills DataSet1's Order_Buffer_P1_C1 table from that buffer, binds it to CR_P1_C1.rpt, and
    ''' prints it on Frm_Main.Printer_Orders_1. The report path is the Crystal_Report value with the
    ''' file name appended directly.
    ''' </summary>
    Sub Print_P1_C1()

        Dim da As New SqlClient.SqlDataAdapter
        da.SelectCommand = New SqlClient.SqlCommand
        da.SelectCommand.Connection = con
        da.SelectCommand.CommandText = ("select * from Order_Buffer_P1_C1 ")
        Dim ds As New DataSet1
        ' The table name given to Fill has to match the DataSet1 table that the report is bound
        ' to.
        da.Fill(ds, "Order_Buffer_P1_C1")

        Using crp As New ReportDocument

            crp.Load(Frm_Main.Crystal_Report & "CR_P1_C1.rpt")
            crp.SetDataSource(ds)
            crp.Refresh()

            Dim PrintDoc As New Drawing.Printing.PrinterSettings
            Dim PageSet As New Drawing.Printing.PageSettings
            PrintDoc.PrinterName = Frm_Main.Printer_Orders_1
            crp.PrintToPrinter(PrintDoc, PageSet, False)
            If crp IsNot Nothing Then
                crp.Dispose()
                crp.Close()
            End If
        End Using

    End Sub
    ''' <summary>
    ''' Prints CR_P2_C1 on Printer_Orders_2 from the buffer Submit_Order wrote:
    ''' Order_Buffer_P2_C1 with appointments on, Order_Buffer_P2_C2 without.
    ''' </summary>
    Sub Print_P2_C1()
        Dim da As New SqlClient.SqlDataAdapter

        da.SelectCommand = New SqlClient.SqlCommand
        da.SelectCommand.Connection = con
        If System.Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            da.SelectCommand.CommandText = ("select * from Order_Buffer_P2_C1 ")
        Else
            da.SelectCommand.CommandText = ("select * from Order_Buffer_P2_C2 ")
        End If
        Dim ds As New DataSet1
        ' The C2 rows are still filled under the name Order_Buffer_P2_C1, so one report file,
        ' CR_P2_C1.rpt, serves both settings.
        da.Fill(ds, "Order_Buffer_P2_C1")

        Using crp As New ReportDocument

            crp.Load(Frm_Main.Crystal_Report & "CR_P2_C1.rpt")
            crp.SetDataSource(ds)

            crp.Refresh()


            Dim PrintDoc As New Drawing.Printing.PrinterSettings
            Dim PageSet As New Drawing.Printing.PageSettings
            PrintDoc.PrinterName = Frm_Main.Printer_Orders_2
            crp.PrintToPrinter(PrintDoc, PageSet, False)
            If crp IsNot Nothing Then
                crp.Dispose()
                crp.Close()
            End If
        End Using
    End Sub
    ''' <summary>
    ''' Same steps as Print_P1_C1, but it reads Order_Buffer_P1_C2, uses CR_P1_C2.rpt, and prints on
    ''' the same Printer_Orders_1.
    ''' </summary>
    Sub Print_P1_C2()

        Dim da As New SqlClient.SqlDataAdapter
        da.SelectCommand = New SqlClient.SqlCommand
        da.SelectCommand.Connection = con
        da.SelectCommand.CommandText = ("select * from Order_Buffer_P1_C2 ")
        Dim ds As New DataSet1
        da.Fill(ds, "Order_Buffer_P1_C2")


        Using crp As New ReportDocument

            crp.Load(Frm_Main.Crystal_Report & "CR_P1_C2.rpt")
            crp.SetDataSource(ds)

            crp.Refresh()

            Dim PrintDoc As New Drawing.Printing.PrinterSettings
            Dim PageSet As New Drawing.Printing.PageSettings
            PrintDoc.PrinterName = Frm_Main.Printer_Orders_1
            crp.PrintToPrinter(PrintDoc, PageSet, False)
            If crp IsNot Nothing Then
                crp.Dispose()
                crp.Close()
            End If
        End Using

    End Sub
    ''' <summary>
    ''' Rebuilds DG_Details from the Quotation_Details lines matching O_ID, Operation_Day,
    ''' Operation_Day_Order_ID and Shift_ID with delete_flag '0', then recomputes the totals, the
    ''' piece count and the before-discount label.
    ''' </summary>
    Sub Load_Order_Items()
        Try

            L_PCs.Text = "#PCs:"
            T_Total.Clear()
            T_Equivalent_Total.Clear()
            L_Before_Discount.Text = "B4 Disc: "
            ' STOCK lines are joined to Stock to get the item barcode and the stock warehouse. All
            ' other lines get an empty barcode and their own Warehouse. The union is ordered by
            ' od.ID, so lines appear in the order they were inserted.
            sql = " select od.Description as [ITEM],od.PRICE ,od.QTY,od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,
                od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.Qty,S.Barcode, 
            Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Service_Barcode,Action_Amount,Original_Unit_Price,VAT_Percentage,VAT_Amount,s.Warehouse
            FROM Quotation_Details od, Stock S where S.ID = Od.Item_ID And od.Type='STOCK' And od.O_ID= @O_ID 
            and od.Operation_Day =@Operation_Day and od.operation_day_order_id=@Operation_Day_Order_ID and od.Shift_Id=@Shift_ID and od.delete_flag='0'Union All 
            select od.Description as [ITEM],od.PRICE ,od.QTY,od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.Qty,'', 
            Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Service_Barcode,Action_Amount,Original_Unit_Price,VAT_Percentage,VAT_Amount,Warehouse
             FROM Quotation_Details od  where  od.Type<>'STOCK' And od.O_ID= @O_ID 
            and od.Operation_Day =@Operation_Day and od.operation_day_order_id=@Operation_Day_Order_ID and od.Shift_Id=@Shift_ID and od.delete_flag='0'  
            order by od.ID asc"

            ' The positional indices used later depend on this column order.
            cmd = New SqlClient.SqlCommand(sql, con)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@Operation_Day", Operation_Day)
            Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            Add_Parameter("@Shift_ID", Shift_ID)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            Dim i As Int16
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()

            DG_Details.DataSource = dt

            Dim q As String

            With DG_Details
                .EditMode = DataGridViewEditMode.EditOnEnter
                .Name = "DG1"

                DG_Details.Columns(1).Width = 320
                DG_Details.Columns(2).Width = 130
                DG_Details.Columns(3).Width = 100
                DG_Details.Columns(4).Width = 100
                DG_Details.Columns(7).Visible = False
                DG_Details.Columns(8).Visible = False
                DG_Details.Columns(9).Visible = False
                DG_Details.Columns(10).Visible = False
                DG_Details.Columns(11).Visible = False
                DG_Details.Columns(13).Visible = False
            End With
            ' A selected row is deselected; with no row selected, as on an empty result, this is
            ' skipped.
            If DG_Details.SelectedRows.Count > 0 Then
                DG_Details.SelectedRows.Item(0).Selected = False
            End If


            T_Total.Text = "0"
            q = "0"
            Before_Discount = "0"
            ' The inner empty Catch stops the totals at the first cell that fails to convert, but
            ' the grid stays loaded and the labels keep their partial sums.
            Try

                ' Indices are read with ITEM at 1, so 3 is QTY, 4 is TOTAL PRICE, 6 is Final_Price
                ' and 11 is Cost_Price*Qty.
                For i = 0 To DG_Details.Rows.Count - 1 Step +1
                    ' A line is painted red when its final price is below its total cost. For
                    ' example, a final price of 8 against cost 5 times qty 2, which is 10, turns
                    ' red.
                    If CDbl(DG_Details.Item(6, i).Value.ToString) < CDbl(DG_Details.Item(11, i).Value.ToString) Then
                        DG_Details.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        DG_Details.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    End If
                    ' T_Total sums the final prices and Before_Discount sums the totals before the
                    ' item discount.
                    T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_Details.Item(6, i).Value.ToString)
                    Before_Discount = CDbl(Before_Discount) + CDbl(DG_Details.Item(4, i).Value.ToString)

                    ' "Divide" multiplies the total by LBP_RATE_SELL, and any other setting
                    ' divides and rounds to 2 places. For example, a total of 10 at rate 2 shows
                    ' 20 under "Divide" and 5 otherwise.
                    If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                        T_Equivalent_Total.Text = T_Total.Text * Frm_Main.LBP_RATE_SELL

                    Else
                        T_Equivalent_Total.Text = Math.Round(T_Total.Text / Frm_Main.LBP_RATE_SELL, 2)
                    End If

                    ' q adds up the quantities, and any ".00" text is removed from the running sum
                    ' before it is shown in L_PCs.
                    q = CDbl(q) + CDbl(DG_Details.Item(3, i).Value.ToString)

                    q = Replace(q, ".00", "")

                    L_PCs.Text = "#PCs:" & q

                Next

            Catch
            End Try


            L_Before_Discount.Text = "B4 Disc: " & Before_Discount


            ' In "Report" mode the form is view-only: the menu grid is disabled and column 0 is
            ' hidden.
            If receiver = "Report" Then
                DG_Menu.Enabled = False
                DG_Details.Columns(0).Visible = False
            End If

            ' An empty result hides the grid entirely.
            If DG_Details.RowCount > 0 Then
                DG_Details.Visible = True
            Else
                DG_Details.Visible = False
            End If
        Catch
        End Try
        ' Sits outside the outer Try, so the quantity box is cleared even when loading fails.
        T_Item_Qty.Clear()

    End Sub

    Private Sub DG_Menu_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellContentClick

    End Sub


    ''' <summary>
    ''' Temp 0 means the next digit replaces T_Item_Qty, and after that digits are appended. For
    ''' example, pressing 4 then 2 gives "4", then "42". This method only ever sets Temp to 1.
    ''' </summary>
    Sub Number()

        If Temp = 0 Then
            T_Item_Qty.Text = x

        Else
            T_Item_Qty.Text = T_Item_Qty.Text & x
        End If
        Temp = 1

    End Sub

    ''' <summary>
    ''' Each digit button stores its digit in the shared x before calling Number, which reads it.
    ''' </summary>
    Private Sub B_1_Click(sender As Object, e As EventArgs) Handles B_1.Click
        x = 1
        Number()
    End Sub

    Private Sub B_2_Click(sender As Object, e As EventArgs) Handles B_2.Click
        x = 2
        Number()
    End Sub

    Private Sub B_3_Click(sender As Object, e As EventArgs) Handles B_3.Click
        x = 3
        Number()
    End Sub
    Private Sub B_4_Click(sender As Object, e As EventArgs) Handles B_4.Click
        x = 4
        Number()
    End Sub


    Private Sub B_5_Click(sender As Object, e As EventArgs) Handles B_5.Click
        x = 5
        Number()
    End Sub

    Private Sub B_6_Click(sender As Object, e As EventArgs) Handles B_6.Click
        x = 6
        Number()

    End Sub

    Private Sub B_7_Click(sender As Object, e As EventArgs) Handles B_7.Click
        x = 7
        Number()

    End Sub

    Private Sub B_8_Click(sender As Object, e As EventArgs) Handles B_8.Click
        x = 8
        Number()
    End Sub

    Private Sub B_9_Click(sender As Object, e As EventArgs) Handles B_9.Click
        x = 9
        Number()
    End Sub

    Private Sub B_0_Click(sender As Object, e As EventArgs) Handles B_0.Click
        x = 0
        Number()
    End Sub

    Private Sub T_Item_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Qty.KeyPress

        ' Only digits, backspace (8) and one decimal point (46) reach the text box. A second "."
        ' is swallowed, as is any other key.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then

            If e.KeyChar = "." Then
                If T_Item_Qty.Text.IndexOf(".") > -1 Then
                    ' item already contains "."; ignore key
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
        ' Enter is marked handled by the branch above but is still checked here. With exactly one
        ' row in DG_Main, that row is selected and its click handler is called with Nothing for
        ' sender and e, so that handler must not use them.
        If Asc(e.KeyChar) = 13 Then

            If DG_Main.Rows.Count = 1 Then

                DG_Main.Rows(0).Selected = True
                DG_Main_CellContentClick(Nothing, Nothing)

            End If
        End If


    End Sub

    Private Sub DG_Details_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Details.CellContentClick

        ' Row details are copied into the discount panel only when allow_update is "1". The reads
        ' use the same positions as Load_Order_Items, with Original_Unit_Price at 20 and Warehouse
        ' at 23.
        If DG_Details.SelectedRows.Item(0).Index <> DG_Details.RowCount And allow_update = "1" Then
            Try
                P_Discount.Visible = True
                Description = DG_Details.Item(1, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Price = DG_Details.Item(2, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Qty = DG_Details.Item(3, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                T_Original_Unit_Price.Text = DG_Details.Item(20, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Warehouse = DG_Details.Item(23, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                T_Item_Discount.Text = Item_Discount
                ' With "Sales Discount Per Unit" on, the new-price box starts from the unit price;
                ' otherwise it starts from the line's final price.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    T_New_Price.Text = Price
                Else

                    T_New_Price.Text = Final_Price
                End If

                Category = DG_Details.Item(7, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                ' Column 8 holds the Quotation_Details ID, which is kept in
                ' Sales_Charge_Details_ID to identify the selected line.
                Sales_Charge_Details_ID = DG_Details.Item(8, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                DG_Details.Columns(8).Visible = False
                DG_Details.Columns(9).Visible = False
                DG_Details.Columns(10).Visible = False

            Catch

            End Try
        End If
    End Sub
    Private Sub B_CLR_Click(sender As Object, e As EventArgs) Handles B_CLR.Click
        T_Item_Qty.Clear()
    End Sub

    Private Sub CB_Set_Price_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Set_Price.CheckedChanged

        ' The custom price panel is shown only while the box is checked.
        If CB_Set_Price.Checked Then

            P_Customized.Visible = True
        Else

            P_Customized.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Every caller must create cmd first, because values attach to whichever command cmd holds at
    ''' that moment. Nothing becomes "". AddWithValue types each parameter from its .NET value, so
    ''' string fields such as Qty "2" are sent as text and the server converts them to the column
    ''' types.
    ''' </summary>
    Private Sub Add_Parameter(Name As String, Value As Object)
        If Value Is Nothing Then
            Value = ""
        End If
        cmd.Parameters.AddWithValue(Name, Value)
    End Sub

End Class
