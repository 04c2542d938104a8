' Turns a click on the quick-sale menu grid into rows of the Order_Buffer table and keeps the
' on-screen order grid in step with that table. Order_Grid maps the clicked cell to a
' da_fast_sales slot, loads that service from setup_description, prices it and inserts it; a
' bundle also gets one zero-priced row per component. Load_Order_Buffer then re-reads the current
' order's rows into DG_Submit_Order, and the delete handler removes a row, first adding its
' quantity back to stock for STOCK lines. All methods share the form-level con, cmd, adp and sql
' fields and open and close con around every command, so con must be closed before one method
' calls another. Item details pass between steps in form fields such as Price, Client_Discount and
' Service_ID, not as parameters.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds the service behind the clicked DG_Menu cell to the current order (O_ID, Entry_date,
    ''' Counter) and can submit the order afterwards through B_Submit_Order_Click.
    ''' </summary>
    Public Sub Order_Grid()

        Row = DG_Menu.CurrentCell.RowIndex + 1
        DG_Details.Visible = True
        Column = DG_Menu.CurrentCell.ColumnIndex + 1
        ' Maps the visible cell to a slot in da_fast_sales: 10 slots per Header page and 70 per
        ' Header_Row block. For example, cell row index 2 gives Row 3, and with Header 2 and
        ' Header_Row 1 that becomes 3 + 10 + 0 = 13.
        Row = CInt(Row) + (10 * (CInt(Header) - 1)) + (70 * (CInt(Header_Row) - 1))
        ' The grid column (1 to 6) picks which of the c1..c6 columns holds the service id for that
        ' slot.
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
        cmd.Parameters.AddWithValue("@Row", If(Row, ""))
        adp = New SqlDataAdapter(cmd)
        Dim sd As New DataTable()
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(sd)
        con.Close()
        DG_Temp.DataSource = sd

        ' When the slot has no row, reading cell (0,0) throws and Service_ID becomes empty, so the
        ' click adds nothing.
        Try
            Service_ID = DG_Temp.Item(0, 0).Value.ToString.Trim
        Catch
            Service_ID = ""
        End Try


        ' An empty slot or a slot holding 0 has no service assigned, and the click ends here.
        If Service_ID <> "" And Service_ID <> "0" Then
            ' The pricing below may force Client_Discount to "0" for this item, so the client's
            ' value is kept here and put back at the end.
            Dim Saved_Client_Discount As String = Client_Discount

            sql = " select description,Price,Category,Discount_Flag,Predefined_Package,Number_Of_Sessions,Bundle  ,Invoice_Display_Flag,Cost_Price,Link_Account,A_ID,Account_Action,Link_Stock,Barcode,Action_Amount,Scaled_Item,VAT_Percentage  from setup_description where id =@ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", Service_ID)
            adp = New SqlDataAdapter(cmd)
            Dim dd As New DataTable()

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dd)
            con.Close()
            DG_Temp.DataSource = dd

            ' The indices 0 to 16 follow the order of the select list above; a column added to
            ' that query must keep this mapping in step.
            Description = DG_Temp.Item(0, 0).Value.ToString

            Original_Unit_Price = Price
            Price = DG_Temp.Item(1, 0).Value.ToString
            Category = DG_Temp.Item(2, 0).Value.ToString

            Discount_Flag = DG_Temp.Item(3, 0).Value.ToString
            Predefined_Package = DG_Temp.Item(4, 0).Value.ToString.Trim
            Number_Of_Sessions = DG_Temp.Item(5, 0).Value.ToString.Trim
            Bundle = DG_Temp.Item(6, 0).Value.ToString.Trim
            Invoice_Display_Flag = DG_Temp.Item(7, 0).Value.ToString.Trim
            Service_Cost_Price = DG_Temp.Item(8, 0).Value.ToString.Trim
            Link_Account = DG_Temp.Item(9, 0).Value.ToString.Trim
            Service_A_ID = DG_Temp.Item(10, 0).Value.ToString.Trim
            Account_Action = DG_Temp.Item(11, 0).Value.ToString.Trim
            Link_Stock = DG_Temp.Item(12, 0).Value.ToString.Trim
            Service_Barcode = DG_Temp.Item(13, 0).Value.ToString.Trim
            Action_Amount = DG_Temp.Item(14, 0).Value.ToString.Trim
            Scaled_Item = DG_Temp.Item(15, 0).Value.ToString.Trim
            VAT_Percentage = DG_Temp.Item(16, 0).Value.ToString.Trim

            ' This exit comes before Client_Discount is touched, so there is nothing to restore.
            ' The quantity box stays empty so the weight can be typed in.
            If ConfigurationManager.AppSettings.Get("Scaled Services") = "True" And Scaled_Item = "1" And T_Item_Qty.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Item Weight is mandatory")
                Exit Sub
            End If

            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If

            ' Per-unit mode discounts the unit price itself. For Price 50, discount 10 and qty 2:
            ' Price becomes 45, and Total_Price and Final_Price are both 90.
            If ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                'This part includes the discount per unit
                Original_Unit_Price = Price
                ' A blank discount, or a service flagged as not discountable, is treated as 0%.
                ' The client's own discount is put back at the end of this call.
                If Client_Discount = "" Or Discount_Flag = "0" Then
                    Client_Discount = "0"
                End If

                Price = Price - ((Price) * 0.01 * (CDbl(Client_Discount)))
                Total_Price = (CDbl(Price)) * CDbl(T_Item_Qty.Text)
                Final_Price = Total_Price


            Else
                ' In this mode Price stays gross and only Final_Price is discounted. For Price 50,
                ' qty 2 and discount 10: Total_Price is 100 and Final_Price is 100 - 10 = 90.
                Original_Unit_Price = Price
                Total_Price = (CDbl(Price)) * CDbl(T_Item_Qty.Text)

                If Client_Discount = "" Or Discount_Flag = "0" Then
                    Client_Discount = "0"
                End If

                Final_Price = (CDbl(Total_Price)) - ((Total_Price) * 0.01 * (CDbl(Client_Discount)))

            End If

            ' Without the appointment feature, every line is saved with therapist 0 and room 0.
            If ConfigurationManager.AppSettings.Get("Appointment") = "False" Then

                Room_ID = 0
                Therapist_Id = 0


            End If

            ' A bundle is stored as a header row carrying the real price, followed by one row per
            ' component at zero price, so the amount is counted once.
            If Bundle = "1" Then

                ' Description is overwritten for each component in the loop below, so the bundle's
                ' name is kept here to build the component descriptions.
                Bundle_Description = Description

                sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE,Predefined_Package,Number_Of_Sessions, Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount,VAT_Percentage)  values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_Id,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions,  @Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount,@VAT_Percentage)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                cmd.Parameters.AddWithValue("@Item_ID", If(Service_ID, ""))
                cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                ' The bundle header stores Original_Unit_Price, as does the plain service path
                ' below.
                cmd.Parameters.AddWithValue("@Original_Unit_Price", If(Original_Unit_Price, ""))
                cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                cmd.Parameters.AddWithValue("@Cost_Price", If(Service_Cost_Price, ""))
                cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                cmd.Parameters.AddWithValue("@Total_Price", If(Total_Price, ""))
                cmd.Parameters.AddWithValue("@Item_Discount", If(Client_Discount, ""))
                cmd.Parameters.AddWithValue("@Final_Price", If(Final_Price, ""))
                cmd.Parameters.AddWithValue("@Category", If(Category, ""))
                cmd.Parameters.AddWithValue("@Therapist_Id", If(Therapist_Id, ""))
                cmd.Parameters.AddWithValue("@Room_Id", If(Room_ID, ""))
                cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
                cmd.Parameters.AddWithValue("@Predefined_Package", If(Predefined_Package, ""))
                cmd.Parameters.AddWithValue("@Number_Of_Sessions", If(Number_Of_Sessions, ""))
                cmd.Parameters.AddWithValue("@Invoice_Display_Flag", If(Invoice_Display_Flag, ""))
                cmd.Parameters.AddWithValue("@Link_Account", If(Link_Account, ""))
                cmd.Parameters.AddWithValue("@AC_ID", If(Service_A_ID, ""))
                cmd.Parameters.AddWithValue("@Account_Action", If(Account_Action, ""))
                cmd.Parameters.AddWithValue("@Link_Stock", If(Link_Stock, ""))
                cmd.Parameters.AddWithValue("@Barcode", If(Service_Barcode, ""))
                cmd.Parameters.AddWithValue("@Action_Amount", If(Action_Amount, ""))
                cmd.Parameters.AddWithValue("@VAT_Percentage", If(VAT_Percentage, ""))

                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' DG_Submit_Order has not been reloaded since the header insert, so this tests the
                ' rows from the last load. If any were shown, the order is submitted before the
                ' components are added.
                If DG_Submit_Order.RowCount <> 0 Then
                    B_Submit_Order_Click(Nothing, Nothing)
                End If

                ' Lists the bundle's component services. Only links and services whose delete flag
                ' is '0' are returned.
                sql = " select sd.description,sd.Price,sd.Category,sd.ID  ,sd.Invoice_Display_Flag,sd.Cost_Price,sd.Link_Account,sd.A_ID,sd.Account_Action,sd.Link_Stock,sd.Barcode,sd.Action_Amount,sd.VAT_Percentage from setup_description sd, Bundle_Details bd  where bd.Bundle_ID =@Bundle_ID and sd.id=bd.Service_ID and bd.delete_Flag='0' and sd.delete_flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Bundle_ID", If(Service_ID, ""))
                adp = New SqlDataAdapter(cmd)
                Dim ed As New DataTable()

                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(ed)
                con.Close()

                DG_Temp2.DataSource = ed

                Dim i As String
                Dim c As Integer
                i = DG_Temp2.RowCount - 1

                c = 0
                Try
                    ' Do...Loop Until runs the body before the test, so row 0 is always read. With
                    ' no component rows that read throws, and the empty Catch ends the work
                    ' without an insert. Any error in a later row also silently stops the
                    ' remaining components.
                    Do
                        ' Each component is labelled as its own name, then "-", then the bundle
                        ' name.
                        Description = DG_Temp2.Item(0, c).Value.ToString & "-" & Bundle_Description
                        ' Components carry zero price, zero discount and a flag of 0, so only the
                        ' header row holds money.
                        Price = "0"
                        Category = DG_Temp2.Item(2, c).Value.ToString
                        Service_ID = DG_Temp2.Item(3, c).Value.ToString
                        Discount_Flag = "0"
                        Predefined_Package = "0"
                        Number_Of_Sessions = "0"

                        ' Every component is recorded with qty 1, whatever quantity was typed for
                        ' the bundle.
                        T_Item_Qty.Text = "1"

                        Total_Price = "0"
                        Client_Discount = "0"
                        Final_Price = "0"
                        Invoice_Display_Flag = DG_Temp2.Item(4, c).Value.ToString.Trim
                        Service_Cost_Price = DG_Temp2.Item(5, c).Value.ToString.Trim
                        Link_Account = DG_Temp2.Item(6, c).Value.ToString.Trim
                        Service_A_ID = DG_Temp2.Item(7, c).Value.ToString.Trim
                        Account_Action = DG_Temp2.Item(8, c).Value.ToString.Trim
                        Link_Stock = DG_Temp2.Item(9, c).Value.ToString.Trim
                        Service_Barcode = DG_Temp2.Item(10, c).Value.ToString.Trim
                        Action_Amount = DG_Temp2.Item(11, c).Value.ToString.Trim
                        VAT_Percentage = DG_Temp2.Item(12, c).Value.ToString.Trim

                        sql = " Insert into Order_Buffer (warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE,Predefined_Package,Number_Of_Sessions , Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount,VAT_Percentage)  values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_Id,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions  ,@Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount,@VAT_Percentage)"
                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                        cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                        cmd.Parameters.AddWithValue("@Item_ID", If(Service_ID, ""))
                        cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                        ' Here Original_Unit_Price gets Price, which is "0" for every component.
                        cmd.Parameters.AddWithValue("@Original_Unit_Price", If(Price, ""))
                        cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                        cmd.Parameters.AddWithValue("@Cost_Price", If(Service_Cost_Price, ""))
                        cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                        cmd.Parameters.AddWithValue("@Total_Price", If(Total_Price, ""))
                        cmd.Parameters.AddWithValue("@Item_Discount", If(Client_Discount, ""))
                        cmd.Parameters.AddWithValue("@Final_Price", If(Final_Price, ""))
                        cmd.Parameters.AddWithValue("@Category", If(Category, ""))
                        cmd.Parameters.AddWithValue("@Therapist_Id", If(Therapist_Id, ""))
                        cmd.Parameters.AddWithValue("@Room_Id", If(Room_ID, ""))
                        cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
                        cmd.Parameters.AddWithValue("@Predefined_Package", If(Predefined_Package, ""))
                        cmd.Parameters.AddWithValue("@Number_Of_Sessions", If(Number_Of_Sessions, ""))
                        cmd.Parameters.AddWithValue("@Invoice_Display_Flag", If(Invoice_Display_Flag, ""))
                        cmd.Parameters.AddWithValue("@Link_Account", If(Link_Account, ""))
                        cmd.Parameters.AddWithValue("@AC_ID", If(Service_A_ID, ""))
                        cmd.Parameters.AddWithValue("@Account_Action", If(Account_Action, ""))
                        cmd.Parameters.AddWithValue("@Link_Stock", If(Link_Stock, ""))
                        cmd.Parameters.AddWithValue("@Barcode", If(Service_Barcode, ""))
                        cmd.Parameters.AddWithValue("@Action_Amount", If(Action_Amount, ""))
                        cmd.Parameters.AddWithValue("@VAT_Percentage", If(VAT_Percentage, ""))

                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                        Category = ""
                        Order_Buffer_Flag = 0
                        ' The grid is refreshed and the order submitted after each component
                        ' insert, not once at the end.
                        Load_Order_Buffer()

                        If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then
                            T_Item_Qty.Clear()
                        End If

                        B_Submit_Order_Click(Nothing, Nothing)

                        ' The loop stops once c reaches DG_Temp2.RowCount - 1.
                        c = c + 1
                    Loop Until c = DG_Temp2.RowCount - 1
                Catch
                End Try

            Else

                ' A plain service is inserted once, with the prices worked out above and TYPE
                ' 'SERVICE'.
                sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE,Predefined_Package,Number_Of_Sessions, Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount,VAT_Percentage)  values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Therapist_Id,@Room_Id,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions,  @Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount,@VAT_Percentage)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                cmd.Parameters.AddWithValue("@Item_ID", If(Service_ID, ""))
                cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                cmd.Parameters.AddWithValue("@Original_Unit_Price", If(Original_Unit_Price, ""))
                cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                cmd.Parameters.AddWithValue("@Cost_Price", If(Service_Cost_Price, ""))
                cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                cmd.Parameters.AddWithValue("@Total_Price", If(Total_Price, ""))
                cmd.Parameters.AddWithValue("@Item_Discount", If(Client_Discount, ""))
                cmd.Parameters.AddWithValue("@Final_Price", If(Final_Price, ""))
                cmd.Parameters.AddWithValue("@Category", If(Category, ""))
                cmd.Parameters.AddWithValue("@Therapist_Id", If(Therapist_Id, ""))
                cmd.Parameters.AddWithValue("@Room_Id", If(Room_ID, ""))
                cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
                cmd.Parameters.AddWithValue("@Predefined_Package", If(Predefined_Package, ""))
                cmd.Parameters.AddWithValue("@Number_Of_Sessions", If(Number_Of_Sessions, ""))
                cmd.Parameters.AddWithValue("@Invoice_Display_Flag", If(Invoice_Display_Flag, ""))
                cmd.Parameters.AddWithValue("@Link_Account", If(Link_Account, ""))
                cmd.Parameters.AddWithValue("@AC_ID", If(Service_A_ID, ""))
                cmd.Parameters.AddWithValue("@Account_Action", If(Account_Action, ""))
                cmd.Parameters.AddWithValue("@Link_Stock", If(Link_Stock, ""))
                cmd.Parameters.AddWithValue("@Barcode", If(Service_Barcode, ""))
                cmd.Parameters.AddWithValue("@Action_Amount", If(Action_Amount, ""))
                cmd.Parameters.AddWithValue("@VAT_Percentage", If(VAT_Percentage, ""))

                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()


                ' Category is cleared after the insert so it does not carry over to the next item.
                Category = ""

                Order_Buffer_Flag = 0
                Load_Order_Buffer()

                ' When Multiple_Select_Inventory is "1", the typed quantity is kept for the next
                ' click. Otherwise it is cleared and the next item falls back to 1.
                If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then
                    T_Item_Qty.Clear()
                End If

                ' Only this path depends on the "Automatic Submit Order" setting; the bundle path
                ' submits after every component regardless.
                If ConfigurationManager.AppSettings.Get("Automatic Submit Order") = "True" Then
                    B_Submit_Order_Click(Nothing, Nothing)
                End If


            End If
            ' Only the discount is restored. Price, Description, Service_ID and the other shared
            ' fields keep the values of the last row inserted.
            Client_Discount = Saved_Client_Discount


        End If

    End Sub

    ''' <summary>
    ''' Reloads the current order's Order_Buffer rows, for this O_ID, Entry_date and Counter, into
    ''' DG_Submit_Order and shows or hides the grid and submit button.
    ''' </summary>
    Public Sub Load_Order_Buffer()

        ' With Prices_TTC_Flag "1", Final_Price already includes VAT, so the VAT part is taken out
        ' of it. For Final_Price 110 at 10%: 110 / 1.1 = 100, and 100 * 0.1 gives a VAT_Amount of
        ' 10.
        If Frm_Main.Prices_TTC_Flag.Trim = "1" Then
            sql = " Select description,Price,qty,Total_Price,Item_Discount,Final_Price,Category,ID,Item_ID,TYPE,Cost_Price,Therapist_Id,Room_Id,Predefined_Package,Number_Of_Sessions,  Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount,
        Original_Unit_Price,Vat_Percentage,((Final_Price/(1+Vat_percentage*0.01)) *Vat_percentage*0.01 )as [VAT_Amount],Warehouse,UOM  from Order_buffer where O_id=@O_ID and O_Date=@O_Date and counter=@Counter "
        Else
            ' Otherwise VAT is added on top of the net price. For Final_Price 110 at 10%,
            ' VAT_Amount is 110 * 0.1 = 11.
            sql = " Select description,Price,qty,Total_Price,Item_Discount,Final_Price,Category,ID,Item_ID,TYPE,Cost_Price,Therapist_Id,Room_Id,Predefined_Package,Number_Of_Sessions,  Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Barcode,Action_Amount,
        Original_Unit_Price,Vat_Percentage,Final_Price * Vat_Percentage * 0.01 as [VAT_Amount],Warehouse,UOM  from Order_buffer where O_id=@O_ID and O_Date=@O_Date and counter=@Counter "
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
        cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
        cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dd As New DataTable()
        con.Open()
        ' The command runs under the form's transaction field, which the adapter uses because it
        ' wraps this same cmd.
        cmd.Transaction = transaction
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dd)
        con.Close()
        DG_Submit_Order.DataSource = dd

        ' Hides columns by position. The delete handler reads qty at 3, ID at 8, Item_ID at 9 and
        ' TYPE at 10, one place after where each sits in the select lists above. Changing the
        ' select lists shifts all of these indices.
        DG_Submit_Order.Columns(7).Visible = False
        DG_Submit_Order.Columns(8).Visible = False
        DG_Submit_Order.Columns(9).Visible = False
        DG_Submit_Order.Columns(10).Visible = False
        DG_Submit_Order.Columns(11).Visible = False
        DG_Submit_Order.Columns(12).Visible = False
        DG_Submit_Order.Columns(13).Visible = False
        DG_Submit_Order.Columns(14).Visible = False
        DG_Submit_Order.Columns(15).Visible = False
        DG_Submit_Order.Columns(16).Visible = False
        DG_Submit_Order.Columns(17).Visible = False
        DG_Submit_Order.Columns(18).Visible = False
        DG_Submit_Order.Columns(19).Visible = False
        DG_Submit_Order.Columns(20).Visible = False
        DG_Submit_Order.Columns(21).Visible = False


        ' The submit button and the grid appear only while the order has at least one buffered
        ' line.
        If DG_Submit_Order.RowCount > 0 Then
            B_Submit_Order.Visible = True
            DG_Submit_Order.Visible = True
        Else
            B_Submit_Order.Visible = False
            DG_Submit_Order.Visible = False
        End If

    End Sub


    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles B_CLOSE.Click
        Close()
    End Sub

    ''' <summary>
    ''' A click on any cell content of the order grid asks to delete the selected line.
    ''' </summary>
    Private Sub DG_Submit_Order_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Submit_Order.CellContentClick


        If DG_Submit_Order.SelectedRows(0).Index <> DG_Submit_Order.RowCount Then
            Dim prompt, style, title, result
            prompt = "Are you sure you want to Delete the Selected Entry ?"
            ' vbDefaultButton2 makes No the default answer, so pressing Enter does not delete.
            style = vbYesNo + vbCritical + vbDefaultButton2
            title = "Confirm Delete !"
            ' Display message.
            result = Cls_Other_Functions.LocalizedMsgBox(prompt, style, title)

            If result = vbYes Then

                ' Only lines whose TYPE column reads "STOCK" return their quantity to stock.
                ' SERVICE lines are just deleted.
                If DG_Submit_Order.Item(10, DG_Submit_Order.SelectedRows(0).Index).Value.ToString = "STOCK" Then

                    Service_ID = DG_Submit_Order.Item(9, DG_Submit_Order.SelectedRows(0).Index).Value.ToString
                    Dim qty As String

                    sql = " select qty from stock where id =@ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", Service_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim dd As New DataTable()

                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dd)
                    con.Close()
                    DG_Temp.DataSource = dd

                    qty = DG_Temp.Item(0, 0).Value.ToString

                    ' Adds the line's quantity back to the stock row. For example, stock 5 plus a
                    ' line qty of 2 gives 7. The stock is read and written in two separate
                    ' commands.
                    qty = CDbl(DG_Submit_Order.Item(3, DG_Submit_Order.SelectedRows(0).Index).Value.ToString) + CDbl(qty)
                    sql = " Update Stock set qty= @Qty where ID = @ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Qty", qty)
                    cmd.Parameters.AddWithValue("@ID", Service_ID)

                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()

                End If

                ' Removes the buffer row using the Order_Buffer ID taken from grid column 8.
                sql = " Delete Order_Buffer  where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ID", DG_Submit_Order.Item(8, DG_Submit_Order.SelectedRows(0).Index).Value.ToString)

                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

            End If


            ' The grid is reloaded whether or not the delete was confirmed.
            Load_Order_Buffer()
        End If


    End Sub


    ''' <summary>
    ''' Handles the button by calling Submit_Order. Order_Grid also calls this handler directly with
    ''' Nothing arguments, so Submit_Order is not given the sender or event data.
    ''' </summary>
    Private Sub B_Submit_Order_Click(sender As Object, e As EventArgs) Handles B_Submit_Order.Click

        Submit_Order()


    End Sub

End Class
