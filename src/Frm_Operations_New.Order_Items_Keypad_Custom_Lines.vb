' Loads the current order's lines into DG_Details and derives the form's totals from them. It also
' handles input for the order: a numeric keypad builds the quantity in T_Item_Qty, custom priced
' lines and optional license records are inserted in one transaction, room and therapist names are
' turned into IDs, and stock rows are picked from DG_Main. All methods share the form-level
' connection, command, adapter and SQL fields, so each one closes any open connection before it
' opens its own. A picked stock row in DG_Main goes through Sell_Item. After a custom line is
' added, the order buffer is reloaded through Load_Order_Buffer.
Imports System.Configuration
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the order line grid and recomputes every total label from the grid's cells, so it
    ''' must run again after any change to the order's lines.
    ''' </summary>
    Sub Load_Order_Items()
        Try
            L_PCs.Text = "#PCs:"
            T_Total.Clear()
            T_Equivalent_Total.Clear()
            L_Before_Discount.Text = "B4 Disc: "
            ' The first half of the UNION joins stock lines to Stock to get their barcode. The
            ' second half returns all other line types with an empty barcode. Both halves must
            ' keep the same column count and order, because the code below reads the grid by
            ' position. Lines with delete_flag '0' are the only ones shown, newest first.
            sql = " select od.Description as [ITEM],od.PRICE ,od.QTY,
        od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,
                od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,
        od.Cost_Price*od.Qty,S.Barcode, 
            Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Service_Barcode,Action_Amount,
        Original_Unit_Price,VAT_Percentage,VAT_Amount,s.Warehouse,(Final_Price+VAT_Amount),(Final_Price-VAT_Amount) 
            FROM Order_Details od, Stock S where S.ID = Od.Item_ID And od.Type='STOCK' 
            And od.O_ID= @O_ID  and od.Operation_Day =@Operation_Day 
            and od.operation_day_order_id=@Operation_Day_Order_ID and Counter =@Counter
            and od.Shift_Id=@Shift_ID and od.delete_flag='0'Union All  select od.Description as [ITEM],od.PRICE ,od.QTY,od.TOTAL_PRICE as [TOTAL PRICE],od.Item_Discount,od.Final_Price,od.Category,od.ID,od.TYPE,od.Item_ID,od.Cost_Price*od.Qty,'', 
            Invoice_Display_Flag,Link_Account,AC_ID,Account_Action,Link_Stock,Service_Barcode,Action_Amount,
            Original_Unit_Price,VAT_Percentage,VAT_Amount,Warehouse,(Final_Price+VAT_Amount),(Final_Price-VAT_Amount) 
             FROM Order_Details od  where  od.Type<>'STOCK' 
            And od.O_ID= @O_ID 
            and od.Operation_Day =@Operation_Day and Counter =@Counter
            and od.operation_day_order_id=@Operation_Day_Order_ID
            and od.Shift_Id=@Shift_ID and od.delete_flag='0'   order by od.ID desc"


            cmd = New SqlCommand(sql, con)
            ' Each missing key value is sent as an empty string so that AddWithValue never
            ' receives Nothing.
            cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
            cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
            cmd.Parameters.AddWithValue("@Counter", If(Frm_Main.Counter, ""))
            cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
            adp = New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(DT)
            con.Close()
            ' The indexes used below match the SELECT list shifted by one: 3 = QTY, 4 = TOTAL
            ' PRICE, 6 = Final_Price, 11 = cost times qty, 22 = VAT_Amount, 24 = Final_Price plus
            ' VAT, 25 = Final_Price minus VAT. So the grid holds one column ahead of the query's
            ' columns.
            DG_Details.DataSource = DT

            With DG_Details
                .EditMode = DataGridViewEditMode.EditOnEnter
                .Name = "DG1"
                DG_Details.Columns(1).Width = 320 'Description
                DG_Details.Columns(2).Width = 130 'Price
                DG_Details.Columns(3).Width = 100 'Qty
                DG_Details.Columns(4).Width = 100

                DG_Details.Columns(7).Visible() = False
                DG_Details.Columns(8).Visible() = False
                DG_Details.Columns(9).Visible() = False

                DG_Details.Columns(10).Visible() = False
                DG_Details.Columns(11).Visible() = False
                DG_Details.Columns(14).Visible() = False
                DG_Details.Columns(15).Visible() = False
                DG_Details.Columns(16).Visible() = False
                DG_Details.Columns(17).Visible() = False

                DG_Details.Columns(18).Visible() = False
                DG_Details.Columns(19).Visible() = False
                DG_Details.Columns(13).Visible() = False
            End With
            ' These widths are set after the With block, so they override the widths set inside
            ' it. Column 1 ends up 180 wide, not 320.
            DG_Details.Columns(1).Width = 180
            DG_Details.Columns(12).Width = 120

            ' Clears the automatic selection of the first row after binding, so that no line
            ' appears picked.
            If DG_Details.SelectedRows.Count > 0 Then DG_Details.SelectedRows(0).Selected = False
            T_Total.Text = "0"
            T_Total_TTC.Text = "0"
            T_Total_VAT.Text = "0"
            ' Temp is declared locally here, so it hides the form-level Temp that Number() uses
            ' and does not reset the keypad.
            Dim Temp As String
            Temp = "0"
            Before_Discount = "0"
            Dim Temp1 As String
            Temp1 = "0"
            ' On an empty result, the first read of DG_Details(6, 0) raises an error. The empty
            ' Catch then leaves every total at "0".
            Try
                Dim y As Short = 0
                Do
                    ' 11 - Costcomp 
                    If CDbl(DG_Details(6, y).Value.ToString) < CDbl(DG_Details(11, y).Value.ToString) Then
                        DG_Details.Rows(y).DefaultCellStyle.BackColor = Color.Red
                        DG_Details.Rows(y).DefaultCellStyle.ForeColor = Color.Black

                    End If
                    T_Total.Text = CDbl(T_Total.Text) + CDbl(DG_Details(6, y).Value.ToString)

                    ' Before_Discount sums TOTAL PRICE, which is the line amount before
                    ' Item_Discount is taken off.
                    Before_Discount = CDbl(Before_Discount) + CDbl(DG_Details(4, y).Value.ToString)
                    ' The equivalent total is recomputed from the running total on each pass, so
                    ' only the value from the last row counts. With a total of 150000 and a rate
                    ' of 90000, "Divide" gives 13500000000. Any other setting gives 150000 /
                    ' 90000, rounded to 1.67.
                    If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                        T_Equivalent_Total.Text = T_Total.Text * (Frm_Main.LBP_RATE_SELL)
                    Else
                        T_Equivalent_Total.Text = Math.Round(T_Total.Text / (Frm_Main.LBP_RATE_SELL), 2)
                    End If

                    ' When prices include tax, Final_Price already holds the VAT. The TTC total
                    ' then sums Final_Price, and Temp1 sums Final_Price minus VAT as the pre-tax
                    ' figure. For a line with final 110 and VAT 10: TTC gets 110 and B4 TAX gets
                    ' 100. Without the flag, TTC gets 110 + 10 = 120.
                    If Frm_Main.Prices_TTC_Flag = "1" Then
                        T_Total_VAT.Text = CDbl(T_Total_VAT.Text) + CDbl(DG_Details(22, y).Value.ToString)
                        Temp1 = CDbl(Temp1) + CDbl(DG_Details(25, y).Value.ToString)
                        T_Total_TTC.Text = CDbl(T_Total_TTC.Text) + CDbl(DG_Details(6, y).Value.ToString)
                    Else
                        T_Total_VAT.Text = CDbl(T_Total_VAT.Text) + CDbl(DG_Details(22, y).Value.ToString)
                        T_Total_TTC.Text = CDbl(T_Total_TTC.Text) + CDbl(DG_Details(24, y).Value.ToString)
                    End If
                    ' Counts pieces by summing QTY. A ".00" in the text is removed so that whole
                    ' counts show as plain numbers.
                    Temp = CDbl(Temp) + CDbl(DG_Details(3, y).Value.ToString)
                    Temp = Replace(Temp, ".00", "")
                    L_PCs.Text = "#PCs:" + Temp
                    y = y + 1
                Loop Until y = DG_Details.Rows.Count
            Catch
            End Try
            If Frm_Main.Prices_TTC_Flag = "1" Then
                L_B4_TAX.Text = "B4 TAX: " + Temp1
                L_B4_TAX.Visible = True
            End If
            L_Before_Discount.Text = "B4 Disc: " + Before_Discount

            T_Equivalent_Total.Text = Format(T_Equivalent_Total.Text, "Standard")
            T_Total_TTC.Text = Format(T_Total_TTC.Text, "Standard")
            T_Total_VAT.Text = Format(T_Total_VAT.Text, "Standard")
            ' In report mode the order is shown read-only: the menu grid is disabled and column 0
            ' is hidden.
            If receiver = "Report" Then

                DG_Menu.Enabled = False
                DG_Details.Columns(0).Visible() = False
            End If

            If DG_Details.RowCount > 0 Then
                DG_Details.Visible = True
            Else
                DG_Details.Visible = False
            End If

        Catch
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        ' In multiple-select inventory mode the typed quantity is kept, so it can be reused for
        ' the next picks.
        If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then T_Item_Qty.Clear()
    End Sub


    Private Sub DG_Menu_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Menu.CellContentClick

    End Sub
    ''' <summary>
    ''' A keypad digit replaces the quantity while Temp is 0 and is appended after that. Temp is
    ''' then set to 1. Starting from Temp = 0, pressing 1 and then 2 gives "12".
    ''' </summary>
    Sub Number()
        If Temp = 0 Then
            T_Item_Qty.Text = x
        Else
            T_Item_Qty.Text = T_Item_Qty.Text + x
        End If
        Temp = 1
    End Sub

    ''' <summary>
    ''' Each digit handler is wired to two buttons, so both keypads on the form feed the same
    ''' quantity box.
    ''' </summary>
    Private Sub B_1_Click(sender As Object, e As EventArgs) Handles B_1.Click, Button1.Click
        x = 1
        Number()
    End Sub

    Private Sub B_2_Click(sender As Object, e As EventArgs) Handles B_2.Click, Button2.Click
        x = 2
        Number()
    End Sub

    Private Sub B_3_Click(sender As Object, e As EventArgs) Handles B_3.Click, Button3.Click
        x = 3
        Number()
    End Sub

    Private Sub B_4_Click(sender As Object, e As EventArgs) Handles B_4.Click, Button4.Click
        x = 4
        Number()
    End Sub

    Private Sub B_5_Click(sender As Object, e As EventArgs) Handles B_5.Click, Button5.Click
        x = 5
        Number()
    End Sub

    Private Sub B_6_Click(sender As Object, e As EventArgs) Handles B_6.Click, Button6.Click
        x = 6
        Number()
    End Sub

    Private Sub B_7_Click(sender As Object, e As EventArgs) Handles B_7.Click, Button7.Click
        x = 7
        Number()
    End Sub

    Private Sub B_8_Click(sender As Object, e As EventArgs) Handles B_8.Click, Button8.Click
        x = 8
        Number()
    End Sub

    Private Sub B_9_Click(sender As Object, e As EventArgs) Handles B_9.Click, Button9.Click
        x = 9
        Number()
    End Sub

    Private Sub B_0_Click(sender As Object, e As EventArgs) Handles B_0.Click, Button10.Click
        x = 0
        Number()

    End Sub

    ''' <summary>
    ''' Only digits, backspace (8) and a single '.' (46) get into the quantity box. A second '.' is
    ''' blocked because one is already in the text.
    ''' </summary>
    Private Sub T_Item_Qty_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Qty.KeyPress

        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Item_Qty.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
        ' Enter is marked handled by the branch above, yet it still acts here. If exactly one
        ' search result is listed, it is selected and sold as if its cell had been clicked.
        If Asc(e.KeyChar) = 13 Then
            If DG_Main.Rows.Count = 1 Then
                DG_Main.Rows(0).Selected = True
                DG_Main_CellContentClick(Nothing, Nothing)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies the clicked order line into the form fields and opens the discount panel. Editing is
    ''' allowed only when allow_update is "1".
    ''' </summary>
    Private Sub DG_Details_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Details.CellContentClick
        If DG_Details.SelectedRows(0).Index <> DG_Details.RowCount And allow_update = "1" Then
            Try
                P_Discount.Visible = True

                Description = DG_Details(1, DG_Details.SelectedRows(0).Index).Value.ToString
                Price = DG_Details(2, DG_Details.SelectedRows(0).Index).Value.ToString
                Qty = DG_Details(3, DG_Details.SelectedRows(0).Index).Value.ToString
                Total_Price = DG_Details(4, DG_Details.SelectedRows(0).Index).Value.ToString
                Item_Discount = DG_Details(5, DG_Details.SelectedRows(0).Index).Value.ToString
                Final_Price = DG_Details(6, DG_Details.SelectedRows(0).Index).Value.ToString
                T_Original_Unit_Price.Text = DG_Details(20, DG_Details.SelectedRows(0).Index).Value.ToString
                Warehouse = DG_Details(23, DG_Details.SelectedRows(0).Index).Value.ToString
                ' This is the one column read by name rather than by position, so it does not
                ' depend on the column order.
                VAT_Percentage = DG_Details("VAT_Percentage", DG_Details.SelectedRows(0).Index).Value.ToString
                T_Item_Discount.Text = Item_Discount
                ' With per-unit discounting, the price to edit starts from the unit price.
                ' Otherwise it starts from the line's final price.
                If ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    T_New_Price.Text = Price
                Else
                    T_New_Price.Text = Final_Price
                End If

                Category = DG_Details(7, DG_Details.SelectedRows(0).Index).Value.ToString
                ' Column 8 is the order line's ID. It is kept so that a later edit can target this
                ' line.
                Sales_Charge_Details_ID = DG_Details(8, DG_Details.SelectedRows(0).Index).Value.ToString
                DG_Details.Columns(8).Visible() = False
                DG_Details.Columns(9).Visible() = False
                DG_Details.Columns(10).Visible() = False

            Catch
            End Try
        End If
    End Sub

    Private Sub B_CLR_Click(sender As Object, e As EventArgs) Handles B_CLR.Click, Button11.Click
        T_Item_Qty.Clear()
    End Sub

    Private Sub CB_Set_Price_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Set_Price.CheckedChanged
        If CB_Set_Price.Checked = True Then
            P_Customized.Visible = True
        Else
            P_Customized.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' The checks run in order, and the first one that fails shows its message and adds nothing. A
    ''' license item whose date still equals Today has no renewal date chosen yet, so the popup is
    ''' opened pre-filled with the description.
    ''' </summary>
    Private Sub B_Add_Click(sender As Object, e As EventArgs) Handles B_Add.Click
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is Mandatory")
        ElseIf CB_Customized_Description.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Description is Mandatory")
        ElseIf T_Customized_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Selling Price is Mandatory")
        ElseIf T_Customized_Cost_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Cost Price is Mandatory")
        ElseIf License_Flag = "1" And License_Date = Today Then
            Cls_Other_Functions.LocalizedMsgBox("Need to define License Renewal Date")
            Frm_Popup_License_Date.T_Description.Text = CB_Customized_Description.Text
            Frm_Popup_License_Date.Show()
        Else
            Try
                ' The connection is shared by the whole form, and opening it while it is already
                ' open would fail, so it is closed first.
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
                transaction = Nothing
                con.Open()
                transaction = con.BeginTransaction()
                Transaction_Failed = "0"
                ' An empty quantity means one unit.
                If T_Item_Qty.Text = "" Then T_Item_Qty.Text = "1"
                Price = T_Customized_Price.Text
                Description = CB_Customized_Description.Text
                ' Price and quantity are strings multiplied by late-bound conversion. For price 25
                ' and qty 3, Total_Price is 75. Text that is not numeric raises here and goes to
                ' the rollback path.
                Total_Price = Price * T_Item_Qty.Text
                ' Custom lines use the fixed Item_ID '999999' with no discount, so Final_Price
                ' equals Total_Price. Room_ID and Therapist_ID are stored as '0', not taken from
                ' the room and therapist selections.
                sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,cost_price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,TYPE,Room_ID,Therapist_ID)  values (@Warehouse,@O_ID,@O_Date,'999999',@Description,@Price,@Price,@Cost_Price,@Qty,@Total_Price,'0',@Total_Price,@Category,@Counter,'CUTOMIZED SERVICE','0','0')"
                cmd = New SqlCommand(sql, con)
                cmd.Transaction = transaction
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                cmd.Parameters.AddWithValue("@Description", Description)
                cmd.Parameters.AddWithValue("@Price", Price)
                cmd.Parameters.AddWithValue("@Cost_Price", T_Customized_Cost_Price.Text)
                cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                cmd.Parameters.AddWithValue("@Total_Price", Total_Price)
                cmd.Parameters.AddWithValue("@Category", If(Category, ""))
                cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
                cmd.ExecuteNonQuery()
                ' The license row shares the transaction, so the buffer line and the license row
                ' are either both committed or both rolled back.
                If License_Flag = "1" Then
                    sql = "Insert into license_Details (Warehouse,C_ID,Description,Amount,Entry_date,Expiry_Date,Process_Flag,Delete_Flag) values( @Warehouse,@C_ID,@Description,@Amount,@Entry_date,@Expiry_Date,'0','0')"
                    cmd = New SqlCommand(sql, con)
                    cmd.Transaction = transaction
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
                    cmd.Parameters.AddWithValue("@Description", CB_Customized_Description.Text)
                    cmd.Parameters.AddWithValue("@Amount", T_Customized_Price.Text)
                    cmd.Parameters.AddWithValue("@Entry_date", CStr(Now))
                    cmd.Parameters.AddWithValue("@Expiry_Date", CStr(License_Date))
                    cmd.ExecuteNonQuery()
                End If
                transaction.Commit()
            Catch ex As Exception
                If transaction IsNot Nothing Then
                    transaction.Rollback()
                End If
                If con.State = ConnectionState.Open Then con.Close()
                ' Transaction_Failed carries the outcome past the Finally block, so the form is
                ' reset only after a commit.
                Transaction_Failed = "1"
                Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
            Finally
                If con.State = ConnectionState.Open Then
                    con.Close()
                End If
            End Try
            If Transaction_Failed = "0" Then
                Order_Buffer_Flag = 0
                Load_Order_Buffer()
                ' Resetting License_Date to Today puts the next license item back behind the
                ' renewal date check.
                License_Date = Today
                License_Flag = 0
                If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then T_Item_Qty.Clear()
                CB_Customized_Description.Text = ""
                T_Customized_Cost_Price.Clear()
                T_Customized_Price.Clear()
                CB_Set_Price.Checked = False
                P_Customized.Visible = False
            End If
        End If

    End Sub

    Private Sub T_Customized_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Customized_Price.KeyPress

    End Sub

    ''' <summary>
    ''' Turns the chosen room name into its ID through DG_Temp, taking the first non-deleted match.
    ''' </summary>
    Private Sub CB_Room_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Room.SelectedIndexChanged
        sql = " select ID  FROM Setup_Rooms where delete_flag ='0' and Room =@Room  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Room", CB_Room.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        DG_Temp.DataSource = DT
        Room_ID = DG_Temp(0, 0).Value.ToString
    End Sub

    ''' <summary>
    ''' Turns the chosen therapist name into its ID the same way, through DG_Temp, taking the first
    ''' match.
    ''' </summary>
    Private Sub CB_Therapist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Therapist.SelectedIndexChanged
        sql = " select ID  FROM Setup_Therapists where delete_flag ='0' and Therapist =@Therapist  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Therapist", CB_Therapist.Text)
        adp = New SqlDataAdapter(cmd)
        Dim DT As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(DT)
        con.Close()
        DG_Temp.DataSource = DT
        Therapist_Id = DG_Temp(0, 0).Value.ToString

    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        ' An apostrophe (39) is blocked as it is typed. Enter (13) runs the search.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then B_Search_Click(Nothing, Nothing)

    End Sub

    ''' <summary>
    ''' Switches between stock search, with its filter and grid, and the service menu. In stock mode
    ''' the barcode box takes focus, so scans go straight in. The therapist and room panel appears
    ''' only in menu mode, and only when the Appointment setting is "True".
    ''' </summary>
    Private Sub CB_Stock_Item_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Stock_Item.CheckedChanged, CheckBox1.CheckedChanged
        If CB_Stock_Item.Checked = True Then
            P_Stock_Filter.Visible = True
            P_Stock_Grid.Visible = True
            P_Therapist_Room.Visible = False
            DG_Menu.Visible = False
            T_Barcode.Focus()
        Else
            P_Stock_Filter.Visible = False
            P_Stock_Grid.Visible = False
            If ConfigurationManager.AppSettings.Get("Appointment") = "True" Then P_Therapist_Room.Visible = True Else P_Therapist_Room.Visible = False
            DG_Menu.Visible = True
        End If
    End Sub

    Private Sub T_Barcode_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Barcode.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then B_Search_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Clicking a row sells it only in single-select mode. In multiple-select mode a click does
    ''' nothing here.
    ''' </summary>
    Private Sub DG_Main_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Main.CellContentClick
        If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then
            SelectedRow_Number = DG_Main.SelectedRows(0).Index
            Sell_Item()
        End If

    End Sub

    ''' <summary>
    ''' Sells the row recorded in SelectedRow_Number from DG_Main. It opens a transaction, and on
    ''' success it refreshes the main grid and restores the connection string from the app settings.
    ''' </summary>
    Sub Sell_Item()
        Try
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
            transaction = Nothing
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"

            If CInt(SelectedRow_Number) <> DG_Main.RowCount Then
                ' A box or pack whose pack quantity (column 27) is not 1 needs a choice between
                ' pieces and packs. Its unit, pack size and ordered quantity are passed to the
                ' decision form. Exit Sub still runs the Finally block, which closes the
                ' connection, and skips the refresh below.
                If (DG_Main(26, CInt(SelectedRow_Number)).Value.ToString.Trim = "box" Or DG_Main(26, CInt(SelectedRow_Number)).Value.ToString.Trim = "pack") And DG_Main(27, CInt(SelectedRow_Number)).Value.ToString.Trim <> "1" Then
                    Frm_Operations_PC_BOX_Decision.T_UOM.Text = DG_Main(26, CInt(SelectedRow_Number)).Value.ToString.Trim
                    Frm_Operations_PC_BOX_Decision.T_QTY_PACK.Text = DG_Main(27, CInt(SelectedRow_Number)).Value.ToString.Trim
                    Frm_Operations_PC_BOX_Decision.T_QTY_Ordered.Text = T_Item_Qty.Text
                    Frm_Operations_PC_BOX_Decision.Show()
                    Exit Sub
                Else
                    O_ID = O_ID_1
                End If
            End If
            transaction.Commit()
        Catch ex As Exception
            If transaction IsNot Nothing Then
                transaction.Rollback()
            End If
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then
                con.Close()
            End If
        End Try
        If Transaction_Failed = "0" Then
            Order_Main_Grid()
            con.ConnectionString = ConfigurationManager.AppSettings.Get("Connectionstring")
        End If

    End Sub

End Class
