' Builds a consignment order in a buffer table and then submits it as order details. A click on
' the fast-sales menu grid finds a service id through da_fast_sales. Order_Grid then reads its
' setup_description row, prices it with the client discount and inserts it into
' Consignment_Order_Buffer, and Load_Order_Buffer shows that buffer. B_Submit_Order_Click copies
' every buffered line into Consignment_Order_Details. It also fills the P1/P2 print buffers and
' clears the buffer for this Counter, and Load_Order_Items then totals the submitted lines. Every
' query shares the form-level sql, cmd, adp and con, so Add_Parameter must follow the New
' SqlCommand it belongs to.
Imports System.Data.SqlClient
Imports System.Configuration

Partial Public Class Frm_Operations_Consignment_Order
    Inherits Form

    ''' <summary>
    ''' Checks run in a fixed order: client first, then room and therapist only when the Appointment
    ''' setting is "True". Room and therapist are checked both by their combo text and by their
    ''' stored ids, so text typed without a real selection is still refused.
    ''' </summary>
    Private Sub DG_Menu_CellClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellClick
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
        ElseIf (CB_Room.Text = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True") Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
        ElseIf (CB_Therapist.Text = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True") Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
        ElseIf (Room_ID = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True") Then
            Cls_Other_Functions.LocalizedMsgBox("Room Selection is Mandatory")
        ElseIf (Therapist_Id = "" And ConfigurationManager.AppSettings.Get("Appointment") = "True") Then
            Cls_Other_Functions.LocalizedMsgBox("Therapist Selection is Mandatory")
        Else

            ' A click on the eleventh row of the menu grid adds nothing; only rows 1 to 10 reach
            ' Order_Grid.
            If DG_Menu.CurrentCell.RowIndex + 1 = 11 Then
            Else
                Order_Grid()
            End If

        End If

    End Sub
    Sub Order_Grid()
        ' Row and Column come from the zero-based cell indexes plus one, so they are 1-based.
        Row = DG_Menu.CurrentCell.RowIndex + 1
        DG_Details.Visible = True
        Column = DG_Menu.CurrentCell.ColumnIndex + 1
        ' The row is shifted by 10 for each Header page and by 70 for each Header_Row block. For
        ' example, the third grid row with Header 2 and Header_Row 1 gives 3 + 10 + 0 = 13.
        Row = CInt(Row) + (10 * (CInt(Header) - 1)) + (70 * (CInt(Header_Row) - 1))
        ' The clicked column picks which of the c1 to c6 fields of that da_fast_sales row holds
        ' the service id.
        If Column = "1" Then
            sql = " select c1 from da_fast_sales where row =@Row "
        ElseIf Column = "2" Then
            sql = " select c2 from da_fast_sales where row =@Row"
        ElseIf Column = "3" Then
            sql = " select c3 from da_fast_sales where row =@Row"
        ElseIf Column = "4" Then
            sql = " select c4 from da_fast_sales where row =@Row"
        ElseIf Column = "5" Then
            sql = " select c5 from da_fast_sales where row =@Row"
        ElseIf Column = "6" Then
            sql = " select c6 from da_fast_sales where row =@Row"
        End If

        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Row", Row)
        adp = New SqlDataAdapter(cmd)
        Dim t As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(t)
        con.Close()
        ' DG_Temp serves as a scratch grid here: results are read back through its cells instead
        ' of from the DataTable directly.
        DG_Temp.DataSource = t

        ' A missing row or null cell is swallowed and leaves Service_ID empty, so the check
        ' below adds nothing.
        Try
            Service_ID = DG_Temp.Item(0, 0).Value.ToString.Trim
        Catch ee As Exception
            Service_ID = ""
        End Try

        ' An id of "0" is treated like an empty cell, so no line is added for it.
        If Service_ID <> "" And Service_ID <> "0" Then
            sql = " select description,Price,Category,Discount_Flag,Predefined_Package,Number_Of_Sessions  from setup_description where id =@Service_ID"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@Service_ID", Service_ID)
            adp = New SqlDataAdapter(cmd)
            Dim t1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(t1)
            con.Close()
            DG_Temp.DataSource = t1
            Description = DG_Temp.Item(0, 0).Value.ToString
            Price = DG_Temp.Item(1, 0).Value.ToString
            Category = DG_Temp.Item(2, 0).Value.ToString
            Discount_Flag = DG_Temp.Item(3, 0).Value.ToString
            Predefined_Package = DG_Temp.Item(4, 0).Value.ToString.Trim
            Number_Of_Sessions = DG_Temp.Item(5, 0).Value.ToString.Trim
            ' An empty quantity box counts as one item, and the box is filled so the inserted Qty
            ' matches the price sum.
            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If
            ' The total is unit price times quantity. For example, price 20 with quantity 3 gives
            ' 60.
            Total_Price = CDbl(DG_Temp.Item(1, 0).Value.ToString) * CDbl(T_Item_Qty.Text)
            ' Client_Discount is a form field, so the line discount is kept apart and the
            ' client's percentage stays for later items.
            Dim Line_Discount As String = Client_Discount
            ' The discount applies only when the client has one and the item's Discount_Flag is
            ' not "0".
            If Client_Discount = "" Or Discount_Flag = "0" Then
                Line_Discount = "0"
            End If
            ' Line_Discount is a percentage. For example, a total of 60 at 10 gives 60 - 60 * 0.01
            ' * 10 = 54.
            Final_Price = Total_Price - (Total_Price * 0.01 * CDbl(Line_Discount))
            ' Without appointments, room and therapist ids are stored as 0 so that the buffer row
            ' still has values for them.
            If ConfigurationManager.AppSettings.Get("Appointment") = "False" Then
                Room_ID = 0
                Therapist_Id = 0
            End If
            ' The buffer row is keyed by O_ID, Entry_date and Counter, the same three values that
            ' Load_Order_Buffer filters on. Cost_Price is stored as '0' and TYPE as 'SERVICE' for
            ' every line added here.
            sql = " Insert into Consignment_Order_Buffer (O_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE,Predefined_Package,Number_Of_Sessions) " & _
            " values (@O_ID,@O_Date,@Item_ID,@Description,@Price,'0',@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_ID,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions)"
            cmd = New SqlCommand(sql, con)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@O_Date", Entry_date)
            Add_Parameter("@Item_ID", Service_ID)
            Add_Parameter("@Description", Description)
            Add_Parameter("@Price", Price)
            Add_Parameter("@Qty", T_Item_Qty.Text)
            Add_Parameter("@Total_Price", Total_Price)
            Add_Parameter("@Item_Discount", Line_Discount)
            Add_Parameter("@Final_Price", Final_Price)
            Add_Parameter("@Category", Category)
            Add_Parameter("@Therapist_Id", Therapist_Id)
            Add_Parameter("@Room_ID", Room_ID)
            Add_Parameter("@Counter", Counter)
            Add_Parameter("@Predefined_Package", Predefined_Package)
            Add_Parameter("@Number_Of_Sessions", Number_Of_Sessions)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Category = ""
            ' Order_Buffer_Flag is set to 0 while lines wait in the buffer; B_Submit_Order_Click
            ' sets it back to 1.
            Order_Buffer_Flag = 0
            Load_Order_Buffer()
            ' The quantity box is cleared, so the next item falls back to quantity 1 unless a new
            ' value is keyed.
            T_Item_Qty.Clear()

        End If

    End Sub
    Sub Load_Order_Buffer()


        ' Only lines for the current order, date and counter are listed. Grid column n here holds
        ' the query's field n counting from 1, which is the layout the delete and submit handlers
        ' read.
        sql = " Select description,Price,qty,Total_Price,Item_Discount,Final_Price,Category,ID,Item_ID,TYPE,Cost_Price,Therapist_Id,Room_Id,Predefined_Package,Number_Of_Sessions from Consignment_Order_Buffer where O_id=@O_ID and O_Date=@O_Date and counter=@Counter "
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@O_ID", O_ID)
        Add_Parameter("@O_Date", Entry_date)
        Add_Parameter("@Counter", Counter)
        adp = New SqlDataAdapter(cmd)
        Dim t2 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(t2)
        con.Close()
        DG_Submit_Order.DataSource = t2
        ' Columns 7 to 15 (Category through Number_Of_Sessions) stay hidden but remain readable by
        ' the other handlers.
        DG_Submit_Order.Columns(7).Visible = False
        DG_Submit_Order.Columns(8).Visible = False
        DG_Submit_Order.Columns(9).Visible = False
        DG_Submit_Order.Columns(10).Visible = False
        DG_Submit_Order.Columns(11).Visible = False
        DG_Submit_Order.Columns(12).Visible = False
        DG_Submit_Order.Columns(13).Visible = False
        DG_Submit_Order.Columns(14).Visible = False
        DG_Submit_Order.Columns(15).Visible = False

        ' RowCount includes the grid's empty new-row line, so more than 1 means at least one
        ' buffered item.
        If DG_Submit_Order.RowCount > 1 Then
            B_Submit_Order.Visible = True
            DG_Submit_Order.Visible = True
        Else
            B_Submit_Order.Visible = False
            DG_Submit_Order.Visible = False
        End If

    End Sub

    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles BP_CLOSE.Click
        Me.Close()
    End Sub

    Private Sub DG_Submit_Order_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Submit_Order.CellContentClick
        ' A click on the last row, the empty new-row line, does nothing.
        If DG_Submit_Order.SelectedRows.Item(0).Index = DG_Submit_Order.RowCount - 1 Then
        Else
            If Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !") = MsgBoxResult.Yes Then
                Dim st As String
                ' Column 10 holds TYPE. For STOCK lines, the line's quantity in column 3 is added
                ' back to the stock row found by Item_ID in column 9. For example, stock 5 plus a
                ' line of 2 gives 7.
                If DG_Submit_Order.Item(10, DG_Submit_Order.SelectedRows.Item(0).Index).Value.ToString = "STOCK" Then
                    Service_ID = DG_Submit_Order.Item(9, DG_Submit_Order.SelectedRows.Item(0).Index).Value.ToString
                    sql = " select qty from stock where id =@Service_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@Service_ID", Service_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim t1 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(t1)
                    con.Close()
                    DG_Temp.DataSource = t1
                    st = DG_Temp.Item(0, 0).Value.ToString
                    st = CDbl(DG_Submit_Order.Item(3, DG_Submit_Order.SelectedRows.Item(0).Index).Value.ToString) + CDbl(st)
                    sql = " Update Stock set qty= @Qty where ID = @Service_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@Qty", st)
                    Add_Parameter("@Service_ID", Service_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
                ' The buffer row is removed by its own ID in column 8, so only this one line goes,
                ' even when the same item appears twice.
                sql = " Delete Consignment_Order_Buffer  where ID= @ID"
                cmd = New SqlCommand(sql, con)
                Add_Parameter("@ID", DG_Submit_Order.Item(8, DG_Submit_Order.SelectedRows.Item(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()


            End If
            ' The buffer is reloaded whether or not the delete was confirmed.
            Load_Order_Buffer()
        End If


    End Sub

    Private Sub B_Submit_Order_Click(sender As Object, e As EventArgs) Handles B_Submit_Order.Click

        ' The P1 and P2 print buffers are emptied completely, with no filter, before this submit
        ' refills them. The C1 tables are used with appointments and the C2 tables without.
        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            sql = "Delete Order_Buffer_P1_C1 "
        Else
            sql = "Delete Order_Buffer_P1_C2 "
        End If

        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
            sql = "Delete Order_Buffer_P2_C1 "
        Else
            sql = "Delete Order_Buffer_P2_C2 "
        End If

        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()


        ' P1 and P2 count the lines sent to each print buffer; after the loop they decide which
        ' print forms open.
        Dim i As Int16 = 0
        P1 = 0
        P2 = 0
        ' Do...Loop Until runs the body before testing. The stop value Rows.Count - 1 skips the
        ' empty new-row line, and the submit button is only visible when a real row exists.
        Do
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
            Predefined_Package = DG_Submit_Order.Item(14, i).Value.ToString
            Number_Of_Sessions = DG_Submit_Order.Item(15, i).Value.ToString
            ' Empty ids and package fields become "0", so later checks compare against "0" and not
            ' against blank.
            If Room_ID = "" Then
                Room_ID = "0"
            End If
            If Therapist_Id = "" Then
                Therapist_Id = "0"
            End If
            ' With a Duration, the due time is Entry_date plus that many minutes. Without one,
            ' Due_Date keeps whatever value it last had.
            If Duration <> "" Then
                Due_Date = CDate(Entry_date).AddMinutes(Duration)
            End If
            If Predefined_Package = "" Then
                Predefined_Package = "0"
            End If
            If Number_Of_Sessions = "" Then
                Number_Of_Sessions = "0"
            End If
            ' Each line is written as 'Pending' with delete_flag '0', and qty_R starts equal to
            ' qty. These are the delete_flag and key filters that Load_Order_Items reads back.
            sql = " Insert into Consignment_Order_Details (Status,Tenant,Employee,O_ID,Operation_day,Operation_Day_Order_id,Shift_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,qty_R,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id, Room_ID,delete_flag,Type,Predefined_Package,Number_Of_Sessions) " & _
            " values ('Pending',@Tenant,@Employee,@O_ID,@Operation_Day,@Operation_Day_Order_ID,@Shift_ID,@O_Date,@Item_ID,@Description,@Price,@Cost_Price,@Qty,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_ID,'0',@Type,@Predefined_Package,@Number_Of_Sessions)"
            ' SCOPE_IDENTITY is appended so that ExecuteScalar returns the new detail row's
            ' identity into OD_ID.
            cmd = New SqlCommand(sql & "; Select SCOPE_IDENTITY()", con)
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
            Add_Parameter("@Total_Price", Total_Price)
            Add_Parameter("@Item_Discount", Item_Discount)
            Add_Parameter("@Final_Price", Final_Price)
            Add_Parameter("@Category", Category)
            Add_Parameter("@Therapist_Id", Therapist_Id)
            Add_Parameter("@Room_ID", Room_ID)
            Add_Parameter("@Type", TYPE)
            Add_Parameter("@Predefined_Package", Predefined_Package)
            Add_Parameter("@Number_Of_Sessions", Number_Of_Sessions)
            con.Open()
            OD_ID = cmd.ExecuteScalar()
            con.Close()

            ' Package lines do not go to the P1/P2 print buffers. The loop only steps n from 1 up
            ' to Number_Of_Sessions + 1; for 3 sessions, n takes the values 2, 3 and 4.
            If Predefined_Package.Trim = "1" Then 'Predefined Package True
                Dim n As Int16 = 1
                Do
                    n = CInt(n) + 1
                Loop Until n >= CDbl(Number_Of_Sessions) + 1
            Else

                ' Therapist and room names are looked up by id for the printout, and id "0" prints
                ' as blank.
                If Therapist_Id = "0" Then
                    Therapist = ""
                Else
                    sql = "Select Therapist from Setup_Therapists where Id=@Therapist_Id"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@Therapist_Id", Therapist_Id)
                    adp = New SqlDataAdapter(cmd)
                    Dim t2 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(t2)
                    con.Close()
                    DG_Temp.DataSource = t2
                    Therapist = DG_Temp.Item(0, 0).Value.ToString

                End If
                If Room_ID = "0" Then
                    Room = ""
                Else
                    sql = "Select Room from Setup_Rooms where Id=@Room_ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Parameter("@Room_ID", Room_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim t2 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(t2)
                    con.Close()
                    DG_Temp.DataSource = t2
                    Room = DG_Temp.Item(0, 0).Value.ToString
                End If

                ' Category picks the print buffer. Lines whose category is neither P1 nor P2 are
                ' saved as details but not printed.
                If Category = "P1" Then
                    If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                        ' Both print tables store the fixed Type N'New Service' together with the
                        ' therapist and room names, not their ids.
                        sql = " Insert into Order_Buffer_P1_C1 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " & _
                        " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"

                    Else
                        sql = " Insert into Order_Buffer_P1_C2 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " & _
                        " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"

                    End If

                    cmd = New SqlCommand(sql, con)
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
                    If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                        sql = " Insert into Order_Buffer_P2_C1 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " & _
                        " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"

                    Else
                        sql = " Insert into Order_Buffer_P2_C2 (Due_Date,O_ID,O_Date,description,qty,Therapist,Room,Type) " & _
                        " values (@Due_Date,@O_ID,@O_Date,@Description,@Qty,@Therapist,@Room,N'New Service')"

                    End If


                    cmd = New SqlCommand(sql, con)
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

                End If


            End If

            i += 1

        Loop Until i = DG_Submit_Order.Rows.Count - 1
        ' The buffer is cleared by Counter alone, so every buffered line for this counter goes,
        ' whatever its O_ID or date.
        sql = "Delete Consignment_Order_Buffer where counter=@Counter"
        cmd = New SqlCommand(sql, con)
        Add_Parameter("@Counter", Counter)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        Category = ""
        ' Load_Order_Items shows the details just written, and Load_Order_Buffer then finds an
        ' empty buffer and hides the grid and submit button.
        Load_Order_Items()
        Load_Order_Buffer()

        ' The P1 print form depends on the Appointment setting, while the P2 form shown is always
        ' Frm_Print_P2_C1.
        If P1 > 0 Then
            If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                Frm_Print_P1_C1.Show()
            Else
                Frm_Print_P1_C2.Show()
            End If
        End If
        If P2 > 0 Then
            Frm_Print_P2_C1.Show()
        End If

        Order_Buffer_Flag = 1

    End Sub
    ''' <summary>
    ''' Lists the order's saved detail lines and computes the totals. Any exception from the query
    ''' or the grid setup is shown in a message box instead of being raised.
    ''' </summary>
    Sub Load_Order_Items()

        Try
            ' The UNION ALL joins STOCK lines to Stock to get their Barcode, and all other lines
            ' get an empty barcode. Both halves filter on the same order, operation day, day
            ' order, shift and delete_flag '0', and the rows are sorted by detail ID.
            sql = " select od.Description as [ITEM],od.PRICE ,od.QTY,od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.Qty,S.Barcode FROM Consignment_Order_Details od, Stock S where S.ID = Od.Item_ID and od.Type='STOCK' And od.O_ID= @O_ID " & _
                " and od.Operation_Day =@Operation_Day and od.operation_day_order_id=@Operation_Day_Order_ID and od.Shift_Id=@Shift_ID and od.delete_flag='0'" & _
                "Union All  select od.Description as [ITEM],od.PRICE ,od.QTY,od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.Qty,'' FROM Consignment_Order_Details od  where  od.Type<>'STOCK' And od.O_ID= @O_ID " & _
                " and od.Operation_Day =@Operation_Day and od.operation_day_order_id=@Operation_Day_Order_ID and od.Shift_Id=@Shift_ID and od.delete_flag='0' " & _
                "  order by od.ID asc"

            cmd = New SqlCommand(sql, con)
            Add_Parameter("@O_ID", O_ID)
            Add_Parameter("@Operation_Day", Operation_Day)
            Add_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
            Add_Parameter("@Shift_ID", Shift_ID)
            adp = New SqlDataAdapter(cmd)
            Dim ta As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ta)
            con.Close()
            DG_Details.DataSource = ta
            Dim Pcs As String
            With DG_Details

                .EditMode = DataGridViewEditMode.EditOnEnter
                .Name = "DG1"

                DG_Details.Columns(1).Width = 320
                DG_Details.Columns(2).Width = 130
                DG_Details.Columns(3).Width = 100
                DG_Details.Columns(4).Width = 100

                ' Columns are read with the same one-place offset as DG_Submit_Order, so 3 is QTY,
                ' 4 TOTAL PRICE, 6 Final_Price and 11 the cost times quantity; 7 to 11 are hidden.
                DG_Details.Columns(7).Visible = False
                DG_Details.Columns(8).Visible = False
                DG_Details.Columns(9).Visible = False
                DG_Details.Columns(10).Visible = False
                DG_Details.Columns(11).Visible = False
            End With
            DG_Details.SelectedRows.Item(0).Selected = False
            ' The totals restart at zero on each load and are rebuilt from the rows.
            T_Total.Text = "0"
            Pcs = "0"
            Before_Discount = "0"
            ' The loop body runs once before its test, so an empty grid reaches the new-row line.
            ' Its failure is caught here, which leaves the totals at zero.
            Try

                Dim i As Int16 = 0
                Do
                    ' A line is painted red when its final price is below its total cost (cost
                    ' price times quantity).
                    If CDbl(DG_Details.Item(6, i).Value.ToString) < CDbl(DG_Details.Item(11, i).Value.ToString) Then
                        DG_Details.Rows(i).DefaultCellStyle.BackColor = Color.Red
                        DG_Details.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                    End If
                    T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_Details.Item(6, i).Value.ToString)

                    Before_Discount = CDbl(Before_Discount) + CDbl(DG_Details.Item(4, i).Value.ToString)
                    ' Under "Divide" the equivalent is the total times LBP_RATE_SELL. Otherwise it
                    ' is the total divided by the rate, rounded to 2 places; for example, 30000 at
                    ' a rate of 1500 gives 20.
                    If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                        T_Equivalent_Total.Text = CDbl(T_Total.Text) * Frm_Main.LBP_RATE_SELL
                    Else
                        T_Equivalent_Total.Text = Math.Round(CDbl(T_Total.Text) / Frm_Main.LBP_RATE_SELL, 2)
                    End If
                    ' The pieces count adds the QTY column; any ".00" text is stripped before it
                    ' is shown.
                    Pcs = CDbl(Pcs) + CDbl(DG_Details.Item(3, i).Value.ToString)
                    Pcs = Replace(Pcs, ".00", "")
                    L_PCs.Text = "#PCs:" & Pcs

                    i = i + 1
                Loop Until i = DG_Details.Rows.Count - 1

            Catch

            End Try
            L_Before_Discount.Text = "B4 Disc: " & Before_Discount


            ' In Report mode the menu is disabled and column 0 hidden, so the listed lines cannot
            ' be changed from here.
            If receiver = "Report" Then
                DG_Menu.Enabled = False
                DG_Details.Columns(0).Visible = False
            End If

            ' As in the buffer grid, a count of 1 is just the new-row line, so the details grid
            ' shows only with real rows.
            If DG_Details.RowCount > 1 Then
                DG_Details.Visible = True

            Else
                DG_Details.Visible = False

            End If

        Catch ex As Exception
            Cls_Other_Functions.LocalizedMsgBox(ex.Message)
        End Try


    End Sub

    Private Sub DG_Menu_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellContentClick

    End Sub
    ''' <summary>
    ''' The keypad either replaces or extends the quantity. With Temp 0 the digit replaces the text,
    ''' and after that Temp is 1, so pressing 1 then 2 gives "12" until something sets Temp back to
    ''' 0.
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
    ''' Each digit button stores its value in x and hands it to Number.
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
        ' Keys.Delete is 46, the character code of ".", so a period passes this first test along
        ' with digits and backspace (8). The inner test then blocks a second period.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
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
    ''' Every value is sent as its string form, and Nothing becomes an empty string. The parameter
    ''' is added to whichever command cmd holds at the time, so it must be called after cmd is
    ''' assigned for that query.
    ''' </summary>
    Private Sub Add_Parameter(name As String, value As Object)
        If value Is Nothing Then
            cmd.Parameters.AddWithValue(name, "")
        Else
            cmd.Parameters.AddWithValue(name, value.ToString)
        End If
    End Sub


End Class
