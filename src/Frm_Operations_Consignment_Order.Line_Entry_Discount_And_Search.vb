' Handles line entry for a consignment order: it searches stock by barcode or description, adds a
' stock item or a customized service line to Consignment_Order_Buffer, edits a saved line's
' discount or final price, and soft-deletes lines while giving their quantity back to stock. Every
' database step reuses the form's shared sql, cmd, adp and con fields. The steps are to set sql,
' build cmd on con, attach values through Add_Sql_Parameter, then open the connection for that one
' statement and close it again. A click on the details grid copies a line into shared fields such
' as Total_Price and Sales_Charge_Details_ID. The discount panel that this click reveals reads
' those fields. After a stock line is added, the buffer is reloaded and the order submit handler
' runs.
Imports System.Data.SqlClient
Imports System.Configuration
Partial Public Class Frm_Operations_Consignment_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the clicked order line into the form's shared fields and opens the discount panel
    ''' with that line's current discount and final price. Total_Price feeds the discount and
    ''' new-price recalculations, and Sales_Charge_Details_ID becomes the row ID that B_Set_Price
    ''' updates.
    ''' </summary>
    Private Sub DG_Details_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Details.CellContentClick
        ' The grid's last row is left out, and editing is offered only when allow_update is "1".
        ' SelectedRows is used instead of e, so the row acted on is whichever row is selected.
        If DG_Details.SelectedRows(0).Index <> DG_Details.RowCount - 1 And allow_update = "1" Then
            Try
                P_Discount.Visible = True
                Description = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString
                Price = DG_Details.Item(2, DG_Details.SelectedRows(0).Index).Value.ToString
                Qty = DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows(0).Index).Value.ToString
                T_Item_Discount.Text = Item_Discount
                T_New_Price.Text = Final_Price
                Category = DG_Details.Item(7, DG_Details.SelectedRows(0).Index).Value.ToString
                Sales_Charge_Details_ID = DG_Details.Item(8, DG_Details.SelectedRows(0).Index).Value.ToString
                ' Columns 8 to 10 carry the line ID, type and stock ID used by this form, so they
                ' are hidden again on each click.
                DG_Details.Columns(8).Visible = False
                DG_Details.Columns(9).Visible = False
                DG_Details.Columns(10).Visible = False
            Catch

            End Try

        End If
    End Sub
    ''' <summary>
    ''' Only the quantity box is cleared. The search boxes and the other entry fields keep their
    ''' text.
    ''' </summary>
    Private Sub B_CLR_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_CLR.Click
        T_Item_Qty.Clear()
    End Sub
    ''' <summary>
    ''' The customized-service panel is shown exactly while the checkbox is ticked.
    ''' </summary>
    Private Sub CB_Set_Price_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Set_Price.CheckedChanged
        If CB_Set_Price.Checked = True Then
            P_Customized.Visible = True
        Else
            P_Customized.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Adds a free-text service line at a price typed by the user. Client, description and price
    ''' must be filled in, and an empty quantity counts as 1.
    ''' </summary>
    Private Sub B_Add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add.Click
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
            Exit Sub
        End If

        If CB_Customized_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description is Mandatory")
            Exit Sub
        End If

        If T_Customized_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Price is Mandatory")
            Exit Sub
        End If

        If T_Item_Qty.Text = "" Then T_Item_Qty.Text = "1"
        Price = T_Customized_Price.Text
        Description = CB_Customized_Description.Text
        ' VB converts both strings to numbers here, so a price of "15" and a quantity of "2" give
        ' a Total_Price of 30.
        Total_Price = Price * T_Item_Qty.Text
        ' Customized lines always use Item_ID '999999', cost 0, no discount, and Room_ID and
        ' Therapist_ID '0'. Final_Price reuses @Total_Price, so the stored final price equals the
        ' total. Category is whatever value the shared field last held.
        sql = " Insert into Consignment_Order_Buffer (O_ID,O_Date,Item_ID,description,Price,cost_price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,TYPE,Room_ID,Therapist_ID) " _
            & " values (@O_ID,@O_Date,'999999',@Description,@Price,'0',@Qty,@Total_Price,'0',@Total_Price,@Category,@Counter,'CUTOMIZED SERVICE','0','0')"
        cmd = New SqlCommand(sql, con)
        Add_Sql_Parameter("@O_ID", O_ID)
        Add_Sql_Parameter("@O_Date", Entry_date)
        Add_Sql_Parameter("@Description", Description)
        Add_Sql_Parameter("@Price", Price)
        Add_Sql_Parameter("@Qty", T_Item_Qty.Text)
        Add_Sql_Parameter("@Total_Price", Total_Price)
        Add_Sql_Parameter("@Category", Category)
        Add_Sql_Parameter("@Counter", Counter)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' The buffer flag is reset before Load_Order_Buffer reloads the buffered lines. The entry
        ' boxes are then emptied and the panel is closed for the next line.
        Order_Buffer_Flag = 0
        Load_Order_Buffer()
        T_Item_Qty.Clear()
        CB_Customized_Description.Text = ""
        T_Customized_Price.Clear()
        CB_Set_Price.Checked = False
        P_Customized.Visible = False
    End Sub
    ''' <summary>
    ''' Lets through only digit characters and code 8, which is backspace. Every other key,
    ''' including a decimal point, is discarded, so a customized price can only be typed as a whole
    ''' number.
    ''' </summary>
    Private Sub T_Customized_Price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Customized_Price.KeyPress
        If Char.IsNumber(e.KeyChar) = True _
            Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Resolves the chosen room name to its ID among rooms not flagged as deleted. DG_Temp serves
    ''' as a scratch grid, and the first returned row's ID is kept in Room_ID.
    ''' </summary>
    Private Sub CB_Room_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Room.SelectedIndexChanged
        sql = " select ID  FROM Setup_Rooms where delete_flag ='0' and Room =@Room  "
        cmd = New SqlCommand(sql, con)
        Add_Sql_Parameter("@Room", CB_Room.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' If no active room matches, there is no row 0 to read, and this handler has no error
        ' handling around the read.
        Room_ID = DG_Temp.Item(0, 0).Value.ToString
    End Sub
    ''' <summary>
    ''' Works like the room lookup: the therapist name is turned into Therapist_Id from the first
    ''' matching non-deleted row, read through the DG_Temp scratch grid.
    ''' </summary>
    Private Sub CB_Therapist_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CB_Therapist.SelectedIndexChanged
        sql = " select ID  FROM Setup_Therapists where delete_flag ='0' and Therapist =@Therapist  "
        cmd = New SqlCommand(sql, con)
        Add_Sql_Parameter("@Therapist", CB_Therapist.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Therapist_Id = DG_Temp.Item(0, 0).Value.ToString
    End Sub
    ''' <summary>
    ''' Code 39 is the single-quote character, and it is blocked from the description search box.
    ''' Enter, key code 13, runs the same search as the Search button.
    ''' </summary>
    Private Sub T_Description_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Description.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Switches between stock search and the menu grid. The therapist and room panel comes back,
    ''' when stock mode is turned off, only if the Appointment app setting is exactly "True".
    ''' </summary>
    Private Sub CB_Stock_Item_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CB_Stock_Item.CheckedChanged
        If CB_Stock_Item.Checked = True Then
            P_Stock_Filter.Visible = True
            P_Stock_Grid.Visible = True
            P_Therapist_Room.Visible = False
            DG_Menu.Visible = False
        Else
            P_Stock_Filter.Visible = False
            P_Stock_Grid.Visible = False
            If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                P_Therapist_Room.Visible = True
            Else
                P_Therapist_Room.Visible = False
            End If
            DG_Menu.Visible = True
        End If
    End Sub
    ''' <summary>
    ''' Same key rules as the description box. Pressing Enter in the barcode box therefore runs a
    ''' search, which with a single hit adds the item at once.
    ''' </summary>
    Private Sub T_Barcode_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            B_Search_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Adds the selected stock row to the order buffer. B_Search_Click also calls this handler
    ''' directly with Nothing arguments, which works because it reads SelectedRows instead of e. The
    ''' last grid row is skipped.
    ''' </summary>
    Private Sub DG_Main_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DG_Main.CellContentClick
        If DG_Main.SelectedRows(0).Index <> DG_Main.RowCount - 1 Then

            If C_ID = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
                Exit Sub
            End If

            ' An empty quantity counts as 1, both for the stock check and for the stored line.
            If T_Item_Qty.Text = "" Then T_Item_Qty.Text = "1"

            ' Column 12 is read as the quantity available. Asking for 5 when it shows 3 stops here
            ' with a message and nothing is written.
            If CDbl(T_Item_Qty.Text) > CDbl(DG_Main.Item(12, DG_Main.SelectedRows(0).Index).Value.ToString) Then
                Cls_Other_Functions.LocalizedMsgBox("There is not enough Qty in the stock")
                Exit Sub
            End If

            D_ID = DG_Main.Item(2, DG_Main.SelectedRows(0).Index).Value.ToString
            Description = DG_Main.Item(5, DG_Main.SelectedRows(0).Index).Value.ToString
            Category = DG_Main.Item(6, DG_Main.SelectedRows(0).Index).Value.ToString
            ' Price and cost are each built from three currency columns using Frm_Main's selling
            ' rates. With Multiply, a price of 10, 5 and 1 at rates 2 and 3 gives 10*2 + 5 + 1*3 =
            ' 28. If the setting is neither Multiply nor Divide, Price, Total_Price and Cost_Price
            ' keep their earlier values.
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                Price = (DG_Main.Item(13, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.LBP_RATE_SELL) + DG_Main.Item(14, DG_Main.SelectedRows(0).Index).Value.ToString + (DG_Main.Item(15, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)
                Total_Price = Price * T_Item_Qty.Text
                Cost_Price = (DG_Main.Item(16, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.LBP_RATE_SELL) + DG_Main.Item(17, DG_Main.SelectedRows(0).Index).Value.ToString + (DG_Main.Item(18, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)

            ElseIf ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                Price = DG_Main.Item(13, DG_Main.SelectedRows(0).Index).Value.ToString + (DG_Main.Item(14, DG_Main.SelectedRows(0).Index).Value.ToString / Frm_Main.LBP_RATE_SELL) + (DG_Main.Item(15, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)
                Total_Price = Price * T_Item_Qty.Text
                Cost_Price = DG_Main.Item(16, DG_Main.SelectedRows(0).Index).Value.ToString + (DG_Main.Item(17, DG_Main.SelectedRows(0).Index).Value.ToString / Frm_Main.LBP_RATE_SELL) + (DG_Main.Item(18, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)

            End If
            ' The client's discount applies to stock items only when Stock Fidelity Discount is
            ' "True". An empty client discount is then treated as 0.
            If ConfigurationManager.AppSettings.Get("Stock Fidelity Discount") = "True" Then
                Item_Discount = Client_Discount

            Else
                Item_Discount = "0"
            End If

            If Item_Discount = "" Then
                Item_Discount = "0"
            End If
            ' Item_Discount is a percentage. A total of 50 with a discount of 10 gives 50 -
            ' 50*0.01*10 = 45.
            Final_Price = Total_Price - (Total_Price * 0.01 * Item_Discount)
            ' Stock lines keep the stock row ID as Item_ID and carry the type 'STOCK'. The delete
            ' handler checks this type before it returns the quantity to stock.
            sql = " Insert into Consignment_Order_Buffer (O_ID,O_Date,Item_ID,description,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,Type) " _
                & " values (@O_ID,@O_Date,@Item_ID,@Description,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Counter,'STOCK')"
            cmd = New SqlCommand(sql, con)
            Add_Sql_Parameter("@O_ID", O_ID)
            Add_Sql_Parameter("@O_Date", Entry_date)
            Add_Sql_Parameter("@Item_ID", D_ID)
            Add_Sql_Parameter("@Description", Description)
            Add_Sql_Parameter("@Price", Price)
            Add_Sql_Parameter("@Cost_Price", Cost_Price)
            Add_Sql_Parameter("@Qty", T_Item_Qty.Text)
            Add_Sql_Parameter("@Total_Price", Total_Price)
            Add_Sql_Parameter("@Item_Discount", Item_Discount)
            Add_Sql_Parameter("@Final_Price", Final_Price)
            Add_Sql_Parameter("@Category", Category)
            Add_Sql_Parameter("@Counter", Counter)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' The quantity sold is taken off the stored stock level, so a sale made meanwhile at
            ' another station is kept, e.g. 10 in stock and 3 sold leaves 7.
            Dim Unit_Price As String = T_Item_Qty.Text
            sql = " Update Stock set qty= qty - @Qty where ID = @ID"
            cmd = New SqlCommand(sql, con)
            Add_Sql_Parameter("@Qty", Unit_Price)
            Add_Sql_Parameter("@ID", D_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            T_Item_Qty.Clear()
            T_Barcode.Clear()
            T_Description.Clear()
            T_Barcode.Focus()
            Load_Order_Buffer()
            ' The grid is reloaded with the same column layout but filtered on ID '0', so the
            ' earlier search hits leave the grid after an item is added.
            sql = " select ID,Entry_Date,Barcode,Description,Category , General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',QTY,Selling_Price_USd as [" & Frm_Main.Main_Currency_Label & "] ,Selling_Price_LBP as [" & Frm_Main.Secondary_Currency_Label & "] ,Selling_Price_Eur,Cost_Price_USd as [" & Frm_Main.Main_Currency_Label & "] ,Cost_Price_LBP as [" & Frm_Main.Secondary_Currency_Label & "] ,Cost_Price_EUR from stock where ID ='0'"
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Main.DataSource = dt

            ' Every stock line added here immediately runs the order submit handler.
            B_Submit_Order_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Deletion is allowed when the user's access right is anything but "0", or when the Allow
    ''' Delete app setting is "True". The user then has to confirm, with No as the default button.
    ''' </summary>
    Private Sub B_Delete_Item_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Delete_Item.Click
        If Frm_Login.T_Access_Right.Text <> "0" Or ConfigurationManager.AppSettings.Get("Allow Delete") = "True" Then
            Dim Result = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", MsgBoxStyle.YesNo Or MsgBoxStyle.Critical Or MsgBoxStyle.DefaultButton2, "Confirm Delete !")

            If Result = MsgBoxResult.Yes Then
                Description = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString
                Price = DG_Details.Item(2, DG_Details.SelectedRows(0).Index).Value.ToString
                Qty = DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows(0).Index).Value.ToString
                Category = DG_Details.Item(7, DG_Details.SelectedRows(0).Index).Value.ToString
                TYPE = DG_Details.Item(9, DG_Details.SelectedRows(0).Index).Value.ToString
                Service_ID = DG_Details.Item(10, DG_Details.SelectedRows(0).Index).Value.ToString
                ' Lines are soft-deleted: the row stays in the table with Delete_Flag '1' and the
                ' time and upper-cased user name recorded. Column 8 gives the line ID.
                sql = " Update Consignment_Order_Details set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User =@Delete_User where ID= @ID"
                cmd = New SqlCommand(sql, con)
                Add_Sql_Parameter("@Delete_Date", CStr(Now))
                Add_Sql_Parameter("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                Add_Sql_Parameter("@ID", DG_Details.Item(8, DG_Details.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Only STOCK lines give their quantity back. The stock ID comes from column 10.
                If TYPE = "STOCK" Then
                    sql = " select qty from stock where id =@ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Sql_Parameter("@ID", Service_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim Unit_Price As String
                    Dim dt As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    con.Close()
                    DG_Temp.DataSource = dt
                    Unit_Price = DG_Temp.Item(0, 0).Value.ToString
                    ' The line quantity is added to the current stock level and written back as an
                    ' absolute value. For example, 7 in stock plus a line of 3 stores 10.
                    Unit_Price = CDbl(DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString) + CDbl(Unit_Price)
                    sql = " Update Stock set qty= @Qty where ID = @ID"
                    cmd = New SqlCommand(sql, con)
                    Add_Sql_Parameter("@Qty", Unit_Price)
                    Add_Sql_Parameter("@ID", Service_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If
                P_Discount.Visible = False
                ' The discount panel is closed because the line it showed may be the one just
                ' deleted, and the order items are reloaded.
                Load_Order_Items()


            End If
        End If
    End Sub
    ''' <summary>
    ''' A client is required. The voucher form receives the client, order ID, counter and entry date
    ''' before it is shown, so it can attach the voucher to this order.
    ''' </summary>
    Private Sub B_Add_Voucher_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Add_Voucher.Click
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is mandatory")
            Exit Sub
        End If
        Frm_Operations_Gift_Voucher_New.T_Name_From.Text = T_Client_Name.Text
        Frm_Operations_Gift_Voucher_New.C_ID_From = C_ID
        Frm_Operations_Gift_Voucher_New.O_ID = O_ID
        Frm_Operations_Gift_Voucher_New.Counter = Counter
        Frm_Operations_Gift_Voucher_New.Entry_Date = Entry_date
        Frm_Operations_Gift_Voucher_New.Show()
    End Sub
    ''' <summary>
    ''' Marks the receiver as CASH on the closing form before running the close-order routine, which
    ''' may read that value.
    ''' </summary>
    Private Sub B_Cash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Frm_Operations_Close_Consignment_Order.Receiver = "CASH"
        B_Close_Order_Click(Nothing, Nothing)
    End Sub
    ''' <summary>
    ''' Backspace is always allowed. A digit is accepted only if appending it to the current text
    ''' keeps the value at 100 or less: "9" then "5" gives 95 and passes, while "10" then "5" gives
    ''' 105 and is blocked. Only accepted digits mark the discount box as the one driving the new
    ''' price.
    ''' </summary>
    Private Sub T_Item_Discount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Item_Discount.KeyPress

        If e.KeyChar = ChrW(Keys.Back) Then
        ElseIf Char.IsNumber(e.KeyChar) Then
            If CDbl(T_Item_Discount.Text & e.KeyChar.ToString()) <= 100 Then
                e.Handled = False
                Check_Stop_Discount = "0"
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Typing a digit or backspace here makes the new price the driving value. Check_Stop_Discount
    ''' "1" stops the discount box from recomputing the price, which keeps the two boxes from
    ''' overwriting each other.
    ''' </summary>
    Private Sub T_New_Price_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_New_Price.KeyPress
        If Char.IsNumber(e.KeyChar) = True _
            Or Asc(e.KeyChar) = 8 Then
            Check_Stop_Discount = "1"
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
    Private Sub T_Item_Discount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_Item_Discount.TextChanged
        Try
            If Check_Stop_Discount = "0" Then
                ' Recalculates the new price only while a discount edit is driving it. If the text
                ' will not convert, for example when the box is empty, the price falls back to
                ' the line's undiscounted total.
                T_New_Price.Text = Total_Price - (Total_Price * 0.01 * T_Item_Discount.Text)
            End If
        Catch
            T_New_Price.Text = Total_Price
        End Try
    End Sub
    ''' <summary>
    ''' Works back from the typed price to a discount percentage, rounded to two decimals. A total
    ''' of 200 and a new price of 150 give (200 - 150) / (0.01 * 200) = 25. Text that will not
    ''' convert resets the discount to "0".
    ''' </summary>
    Private Sub T_New_Price_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_New_Price.TextChanged
        Try
            If Check_Trigger = "1" Then
                T_Item_Discount.Text = Math.Round((Total_Price - T_New_Price.Text) / (0.01 * Total_Price), 2)
            End If
        Catch
            T_Item_Discount.Text = "0"
        End Try
    End Sub
    ''' <summary>
    ''' Saves the edited discount and final price to the line picked in the details grid. Both boxes
    ''' must hold text.
    ''' </summary>
    Private Sub B_Set_Price_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Set_Price.Click
        If T_Item_Discount.Text <> "" And T_New_Price.Text <> "" Then
            ' A final price of "0" or "0.00" is stored as 0.01. Other zero spellings, such as
            ' "0.0", are stored as typed.
            If T_New_Price.Text = "0" Or T_New_Price.Text = "0.00" Then
                sql = " Update Consignment_Order_Details set Item_Discount =@Item_Discount, final_price =N'0.01' where ID = @ID"
            Else
                sql = " Update Consignment_Order_Details set Item_Discount =@Item_Discount, final_price =@Final_Price where ID = @ID"
            End If
            cmd = New SqlCommand(sql, con)
            Add_Sql_Parameter("@Item_Discount", T_Item_Discount.Text)
            Add_Sql_Parameter("@Final_Price", T_New_Price.Text)
            Add_Sql_Parameter("@ID", Sales_Charge_Details_ID)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            Load_Order_Items()
            P_Discount.Visible = False
        Else
            Cls_Other_Functions.LocalizedMsgBox("New Price and Item Discounts are Mandatory")
        End If
    End Sub
    ''' <summary>
    ''' The lookup form is told which form to send its selection back to through T_Receiver.
    ''' </summary>
    Private Sub B_Load_Supplier_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BP_Load_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Consignment Order New"
        Frm_LookUp.Show()
    End Sub
    ''' <summary>
    ''' A barcode, when present, takes priority over the description. Either way, only stock rows
    ''' that are not deleted and have a quantity above zero are listed. Column captions come from
    ''' Frm_Main's labels.
    ''' </summary>
    Private Sub B_Search_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Search.Click
        If T_Barcode.Text <> "" Then
            sql = " select ID,Entry_Date,Barcode,Description,Category, General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',QTY,Selling_Price_USd as [" & Frm_Main.Main_Currency_Label & "] ,Selling_Price_LBP as [" & Frm_Main.Secondary_Currency_Label & "] ,Selling_Price_Eur,Cost_Price_USd as [" & Frm_Main.Main_Currency_Label & "] ,Cost_Price_LBP as [" & Frm_Main.Secondary_Currency_Label & "] ,Cost_Price_EUR,Brand,Choice2 as  '" & Frm_Main.Choice2 & "',Image_File_Name,Image_File_Directory from stock where Barcode=@Barcode and delete_Flag='0' and QTY >0 order by category,Entry_Date,description asc"
        Else
            sql = " select ID,Entry_Date,Barcode,Description,Category,General1 as  '" & Frm_Main.General1 & "',General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "', General4 as  '" & Frm_Main.General4 & "',Choice as  '" & Frm_Main.Choice1 & "',QTY,Selling_Price_USd as [" & Frm_Main.Main_Currency_Label & "] ,Selling_Price_LBP as [" & Frm_Main.Secondary_Currency_Label & "] ,Selling_Price_Eur,Cost_Price_USd as [" & Frm_Main.Main_Currency_Label & "] ,Cost_Price_LBP as [" & Frm_Main.Secondary_Currency_Label & "] ,Cost_Price_EUR,Brand,Choice2 as  '" & Frm_Main.Choice2 & "',Image_File_Name,Image_File_Directory from stock where Description like N'%' + @Description + '%' and QTY >0 and delete_Flag='0' order by category,Entry_Date,description asc"
        End If
        cmd = New SqlCommand(sql, con)
        ' Both parameters are always attached. Each query uses only the one it names.
        Add_Sql_Parameter("@Barcode", T_Barcode.Text)
        Add_Sql_Parameter("@Description", T_Description.Text.ToString)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Main.DataSource = dt
        With DG_Main
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG_Main"
        End With
        DG_Main.Columns(0).Width = 60
        DG_Main.Columns(1).Width = 120
        DG_Main.Columns(2).Visible = False
        ' Columns 16 to 18 are the cost-price columns, hidden from the user but still read when
        ' pricing a line.
        DG_Main.Columns(16).Visible = False
        DG_Main.Columns(17).Visible = False
        DG_Main.Columns(18).Visible = False
        ' When the Image setting is "True", each row's picture is loaded from the path in column
        ' 22 into the image column, and the row height is set to 90. A missing or unreadable file
        ' leaves that cell empty. Any error in the loop stops the remaining rows without reporting
        ' it.
        Try
            Dim x As Int16 = 0
            Do
                If ConfigurationManager.AppSettings.Get("Image") = "True" Then
                    DG_Main.Columns(1).Visible = True
                    DG_Main.Columns(21).Visible = True
                    DG_Main.Columns(22).Visible = True
                    ' Read through a managed stream: under Mono, FromFile hands the "\" in the path to GDI+ unmapped.
                    Try
                        DG_Main.Rows(x).Cells(1).Value = Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DG_Main.Item(22, x).Value.ToString())))
                    Catch
                    End Try
                    DG_Main.Rows(x).Height = 90
                Else
                    DG_Main.Columns(1).Visible = False
                    DG_Main.Columns(21).Visible = False
                    DG_Main.Columns(22).Visible = False
                End If
                x += 1
            Loop Until x = DG_Main.Rows.Count - 1
        Catch ex As Exception
        End Try
        DirectCast(DG_Main.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
        ' Two rows means one hit plus the grid's final row, so that single item is added straight
        ' away without a click.
        If DG_Main.RowCount = 2 Then
            DG_Main_CellContentClick(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Adds a parameter to whatever command cmd currently holds, so it must be called after cmd is
    ''' rebuilt. Nothing becomes an empty string, and every value is passed as a string for SQL
    ''' Server to convert.
    ''' </summary>
    Private Sub Add_Sql_Parameter(ByVal Name As String, ByVal Value As String)
        cmd.Parameters.AddWithValue(Name, If(Value, ""))
    End Sub
End Class
