' Adds a service chosen from a menu grid to a per-order buffer table, then shows and edits that
' buffer. Order_Grid maps the clicked menu cell to a service id through da_fast_sales and reads
' the service from setup_description. It prices the line and inserts it into Order_Buffer; a
' bundle also gets one zero-priced line per component. Load_Order_Buffer refills DG_Submit_Order
' for the current O_ID, Entry_date and Counter, and deleting a line can return its quantity to
' stock. All methods share the form's con, cmd, adp and sql fields and the service fields, so each
' step overwrites what the previous one left there.
Imports System.Configuration
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when a menu cell is picked. Each query opens and closes the shared con itself, so con
    ''' must be closed on entry. Nothing is inserted when the cell maps to no service, to "0", or to
    ''' a scaled item with no weight given.
    ''' </summary>
    Public Sub Order_Grid()

        ' Row and Column are 1-based from here on. Row then gets the page offsets added below.
        Row = DG_Menu.CurrentCell.RowIndex + 1
        DG_Details.Visible = True
        Column = DG_Menu.CurrentCell.ColumnIndex + 1

        ' Each Header page adds 10 rows and each Header_Row adds 70. For example, grid row index 2
        ' with Header 2 and Header_Row 1 gives 3 + 10 + 0 = 13, so da_fast_sales row 13 is read.
        Row = CInt(Row) + (10 * (CInt(Header) - 1)) + (70 * (CInt(Header_Row) - 1))
        ' Only columns 1 to 6 pick a query; each reads the matching c1..c6 field of the computed
        ' row.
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
        ' The two-argument If replaces a null Row with an empty string. The same pattern is used
        ' for every parameter below.
        cmd.Parameters.AddWithValue("@Row", If(Row, ""))
        adp = New SqlDataAdapter(cmd)
        Dim Tbl_Temp = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Tbl_Temp)
        con.Close()
        DG_Temp.DataSource = Tbl_Temp
        Service_ID = ""
        ' When the row lookup returns no row, reading cell (0,0) throws. The Catch leaves
        ' Service_ID empty, and the test below then skips the rest.
        Try
            Service_ID = DG_Temp(0, 0).Value.ToString.Trim
        Catch : End Try
        If Service_ID <> "" And Service_ID <> "0" Then
            sql = " select description,Price,Category,Discount_Flag,Predefined_Package,Number_Of_Sessions,Bundle  " & _
              ",Invoice_Display_Flag,Cost_Price,Link_Account,A_ID,Account_Action,Link_Stock,Barcode,Action_Amount,Scaled_Item,VAT_Percentage  " & _
              "from setup_description where id =@Service_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Service_ID", Service_ID)
            adp = New SqlDataAdapter(cmd)
            Dim Tbl_Things_Temp = New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Tbl_Things_Temp)
            con.Close()
            DG_Temp.DataSource = Tbl_Things_Temp

            ' The cell indices 0 to 16 follow the select list above, so adding or reordering
            ' columns there must be matched here.
            Description = DG_Temp(0, 0).Value.ToString
            Original_Unit_Price = Price
            Price = DG_Temp(1, 0).Value.ToString
            Category = DG_Temp(2, 0).Value.ToString
            Discount_Flag = DG_Temp(3, 0).Value.ToString
            Predefined_Package = DG_Temp(4, 0).Value.ToString.Trim
            Number_Of_Sessions = DG_Temp(5, 0).Value.ToString.Trim
            Bundle = DG_Temp(6, 0).Value.ToString.Trim
            Invoice_Display_Flag = DG_Temp(7, 0).Value.ToString.Trim
            Service_Cost_Price = DG_Temp(8, 0).Value.ToString.Trim
            Link_Account = DG_Temp(9, 0).Value.ToString.Trim
            Service_A_ID = DG_Temp(10, 0).Value.ToString.Trim
            Account_Action = DG_Temp(11, 0).Value.ToString.Trim
            Link_Stock = DG_Temp(12, 0).Value.ToString.Trim
            Service_Barcode = DG_Temp(13, 0).Value.ToString.Trim
            Action_Amount = DG_Temp(14, 0).Value.ToString.Trim
            Scaled_Item = DG_Temp(15, 0).Value.ToString.Trim
            VAT_Percentage = DG_Temp(16, 0).Value.ToString.Trim
            ' A scaled item needs a typed weight only when the "Scaled Services" setting is
            ' "True". The Exit Sub happens before any insert, so the buffer is left unchanged.
            If ConfigurationManager.AppSettings.Get("Scaled Services") = "True" And Scaled_Item = "1" And T_Item_Qty.Text = "" Then
                Cls_Other_Functions.LocalizedMsgBox("Item Weight is mandatory")
                Exit Sub
            End If
            ' An empty quantity box means one unit. Later CDbl calls depend on this text being
            ' numeric.
            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If

            ' The discount is a percentage. It applies only when Client_Discount is set and the
            ' service's Discount_Flag is not "0".
            Dim Line_Discount As String = Client_Discount
            ' Per-unit mode lowers the stored Price itself, so Total and Final are equal. For
            ' example, Price 100, discount 10 and quantity 2 give Price 90, Total 180 and Final
            ' 180.
            If ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                Original_Unit_Price = Price
                ' This writes "0" into a local copy only, so the public Client_Discount is kept
                ' for later picks.
                If Line_Discount = "" Or Discount_Flag = "0" Then
                    Line_Discount = "0"
                End If
                Price = CDbl(Price) - (CDbl(Price) * 0.01 * CDbl(Line_Discount))
                Total_Price = CDbl(Price) * CDbl(T_Item_Qty.Text)
                Final_Price = Total_Price
            Else
                ' Whole-line mode keeps Price undiscounted and takes the discount off the total.
                ' The same inputs give Price 100, Total 200 and Final 200 − 20 = 180.
                Original_Unit_Price = Price
                Total_Price = CDbl(Price) * CDbl(T_Item_Qty.Text)
                If Line_Discount = "" Or Discount_Flag = "0" Then
                    Line_Discount = "0"
                End If
                Final_Price = CDbl(Total_Price) - (CDbl(Total_Price) * 0.01 * CDbl(Line_Discount))
            End If

            ' Without the appointment feature, every line is stored with room and therapist 0.
            If ConfigurationManager.AppSettings.Get("Appointment") = "False" Then
                Room_ID = 0
                Therapist_Id = 0
            End If

            ' A bundle writes a priced header line for itself, then a zero-priced line for each
            ' active component listed in Bundle_Details.
            If Bundle = "1" Then

                Bundle_Description = Description
                ' The TYPE column is always the literal 'SERVICE' in this method's inserts.
                sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price," & _
                           "Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE," & _
                       "Predefined_Package,Number_Of_Sessions, Invoice_Display_Flag,Link_Account,AC_ID,Account_Action," & _
                       "Link_Stock,Barcode,Action_Amount,VAT_Percentage) " & _
                       " values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description," & _
                       "@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price," & _
                       "@Category,@Therapist_Id,@Room_Id,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions,  " & _
                       "@Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount,@VAT_Percentage)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                cmd.Parameters.AddWithValue("@Item_ID", If(Service_ID, ""))
                cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                ' Only this header insert stores Original_Unit_Price, the value set in the
                ' discount branch above. The component and plain-service inserts pass Price
                ' instead.
                cmd.Parameters.AddWithValue("@Original_Unit_Price", If(Original_Unit_Price, ""))
                cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                cmd.Parameters.AddWithValue("@Cost_Price", If(Service_Cost_Price, ""))
                cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                cmd.Parameters.AddWithValue("@Total_Price", If(Total_Price, ""))
                cmd.Parameters.AddWithValue("@Item_Discount", If(Line_Discount, ""))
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

                ' An already filled buffer grid submits the order right after the bundle header
                ' insert and before the components are added.
                If DG_Submit_Order.RowCount <> 0 Then
                    B_Submit_Order_Click(Nothing, Nothing)
                End If

                ' Both the link and the service must have delete_flag '0', so removed components
                ' or removed links are left out.
                sql = " select sd.description,sd.Price,sd.Category,sd.ID " & _
                    " ,sd.Invoice_Display_Flag,sd.Cost_Price,sd.Link_Account,sd.A_ID,sd.Account_Action,sd.Link_Stock,sd.Barcode,sd.Action_Amount,sd.VAT_Percentage " & _
                    "from setup_description sd, Bundle_Details bd " & _
                    " where bd.Bundle_ID =@Service_ID and sd.id=bd.Service_ID and bd.delete_Flag='0' and sd.delete_flag='0' "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Service_ID", If(Service_ID, ""))
                adp = New SqlDataAdapter(cmd)
                Dim Tbl_Bundle_Temp = New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Tbl_Bundle_Temp)
                con.Close()
                DG_Temp2.DataSource = Tbl_Bundle_Temp

                Dim Bundle_Records_Count As String = DG_Temp2.RowCount - 1
                Dim count = 0
                ' Any exception inside the loop ends it silently. Lines already inserted stay in
                ' Order_Buffer.
                Try
                    ' The body runs once before the test and stops when count reaches
                    ' DG_Temp2.RowCount − 1. For example, RowCount 4 inserts rows 0, 1 and 2.
                    Do
                        ' These Values are from the Bundle Loop
                        Description = DG_Temp2(0, count).Value.ToString & "-" & Bundle_Description
                        ' Components carry no charge: price, totals and discount are zero and
                        ' quantity is 1. Their cost, account and VAT fields still come from
                        ' setup_description.
                        Price = "0"
                        Category = DG_Temp2(2, count).Value.ToString
                        Service_ID = DG_Temp2(3, count).Value.ToString
                        Discount_Flag = "0"
                        Predefined_Package = "0"
                        Number_Of_Sessions = "0"
                        T_Item_Qty.Text = "1"
                        Total_Price = "0"
                        ' Only the line's copy is reset; the public Client_Discount is kept.
                        Line_Discount = "0"
                        Final_Price = "0"

                        Invoice_Display_Flag = DG_Temp2(4, count).Value.ToString.Trim
                        Service_Cost_Price = DG_Temp2(5, count).Value.ToString.Trim
                        Link_Account = DG_Temp2(6, count).Value.ToString.Trim
                        Service_A_ID = DG_Temp2(7, count).Value.ToString.Trim
                        Account_Action = DG_Temp2(8, count).Value.ToString.Trim
                        Link_Stock = DG_Temp2(9, count).Value.ToString.Trim
                        Service_Barcode = DG_Temp2(10, count).Value.ToString.Trim
                        Action_Amount = DG_Temp2(11, count).Value.ToString.Trim
                        VAT_Percentage = DG_Temp2(12, count).Value.ToString.Trim

                        sql = " Insert into Order_Buffer (warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price," & _
                            "Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE," & _
                            "Predefined_Package,Number_Of_Sessions , Invoice_Display_Flag,Link_Account,AC_ID,Account_Action," & _
                            "Link_Stock,Barcode,Action_Amount,VAT_Percentage) " & _
                        " values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description," & _
                            "@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price," & _
                            "@Category,@Therapist_Id,@Room_Id,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions  ," & _
                            "@Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount,@VAT_Percentage)"

                        cmd = New SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                        cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                        cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                        cmd.Parameters.AddWithValue("@Item_ID", If(Service_ID, ""))
                        cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                        ' With Price forced to "0", the original unit price stored here is also
                        ' zero.
                        cmd.Parameters.AddWithValue("@Original_Unit_Price", If(Price, ""))
                        cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                        cmd.Parameters.AddWithValue("@Cost_Price", If(Service_Cost_Price, ""))
                        cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                        cmd.Parameters.AddWithValue("@Total_Price", If(Total_Price, ""))
                        cmd.Parameters.AddWithValue("@Item_Discount", If(Line_Discount, ""))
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
                        ' The grid is refilled and the quantity box cleared after each component,
                        ' and the order is then submitted once per component.
                        Load_Order_Buffer()

                        T_Item_Qty.Clear()

                        B_Submit_Order_Click(Nothing, Nothing)
                        count = count + 1

                    Loop Until count = DG_Temp2.RowCount - 1
                Catch : End Try
            Else

                sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price," & _
                        "Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Therapist_Id,Room_Id,Counter,TYPE," & _
                       "Predefined_Package,Number_Of_Sessions, Invoice_Display_Flag,Link_Account,AC_ID,Account_Action," & _
                       "Link_Stock,Barcode,Action_Amount,VAT_Percentage) " & _
                    " values (@Warehouse,@O_ID,@O_Date,@Item_ID,@Description," & _
                    "@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price," & _
                    "@Category,@Therapist_Id,@Room_Id,@Counter,'SERVICE',@Predefined_Package,@Number_Of_Sessions,  " & _
                    "@Invoice_Display_Flag,@Link_Account,@AC_ID,@Account_Action,@Link_Stock,@Barcode,@Action_Amount,@VAT_Percentage)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
                cmd.Parameters.AddWithValue("@Item_ID", If(Service_ID, ""))
                cmd.Parameters.AddWithValue("@Description", If(Description, ""))
                ' Original_Unit_Price here takes Price, which in per-unit discount mode is already
                ' the discounted unit price.
                cmd.Parameters.AddWithValue("@Original_Unit_Price", If(Price, ""))
                cmd.Parameters.AddWithValue("@Price", If(Price, ""))
                cmd.Parameters.AddWithValue("@Cost_Price", If(Service_Cost_Price, ""))
                cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
                cmd.Parameters.AddWithValue("@Total_Price", If(Total_Price, ""))
                cmd.Parameters.AddWithValue("@Item_Discount", If(Line_Discount, ""))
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
                ' Category is cleared and the buffer grid refreshed, so the next pick starts from
                ' empty category and quantity.
                Category = ""
                Order_Buffer_Flag = 0
                Load_Order_Buffer()
                T_Item_Qty.Clear()

                ' A plain service submits the order by itself only when the "Automatic Submit
                ' Order" setting is "True".
                If ConfigurationManager.AppSettings.Get("Automatic Submit Order") = "True" Then
                    B_Submit_Order_Click(Nothing, Nothing)
                End If

            End If

        End If
    End Sub
    ''' <summary>
    ''' Loads the buffered lines of the current order, identified by O_ID, Entry_date and Counter,
    ''' into DG_Submit_Order. VAT_Amount is computed in the query from the line's final price. For
    ''' example, Final_Price 180 at 5 percent gives 9.
    ''' </summary>
    Public Sub Load_Order_Buffer()
        sql = " Select description,Price,qty,Total_Price,Item_Discount,Final_Price,Category,ID,Item_ID,TYPE,Cost_Price,Therapist_Id,Room_Id," & _
            "Predefined_Package,Number_Of_Sessions,  Invoice_Display_Flag,Link_Account,AC_ID,Account_Action," & _
            "Link_Stock,Barcode,Action_Amount," & vbCrLf & _
            "        Original_Unit_Price,Vat_Percentage,Final_Price * Vat_Percentage * 0.01 as [VAT_Amount],Warehouse,UOM " & _
            " from Order_buffer where O_id=@O_ID and O_Date=@O_Date and counter=@Counter "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
        cmd.Parameters.AddWithValue("@O_Date", If(Entry_date, ""))
        cmd.Parameters.AddWithValue("@Counter", If(Counter, ""))
        adp = New SqlDataAdapter(cmd)
        Dim Tbl_Order = New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Tbl_Order)
        con.Close()
        DG_Submit_Order.DataSource = Tbl_Order
        ' These are grid positions, so hiding depends on the select list's column order.
        ' Reordering that list changes which columns are shown.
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

        ' An empty buffer hides both the grid and the submit button, so an order with no lines
        ' cannot be submitted from the screen.
        If DG_Submit_Order.RowCount > 0 Then
            B_Submit_Order.Visible = True
            DG_Submit_Order.Visible = True
        Else
            B_Submit_Order.Visible = False
            DG_Submit_Order.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' Closes the form when the close button is clicked.
    ''' </summary>
    Private Sub B_CLOSE_Click(sender As Object, e As EventArgs) Handles BP_CLOSE.Click
        Close()
    End Sub
    ''' <summary>
    ''' Clicking a buffer cell offers to delete the selected line. The grid is reloaded afterwards
    ''' whether or not the user confirms.
    ''' </summary>
    Private Sub DG_Submit_Order_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Submit_Order.CellContentClick
        If DG_Submit_Order.SelectedRows(0).Index <> DG_Submit_Order.RowCount Then
            Dim myresponse = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Delete the Selected Entry ?", vbYesNo + vbCritical + vbDefaultButton2, "Confirm Delete !")
            If myresponse = vbYes Then
                ' The cell indices 10, 9, 3 and 8 are read as TYPE, item id, quantity and line ID.
                ' They sit one above the positions of those fields in Load_Order_Buffer's select
                ' list, so both must change together.
                If DG_Submit_Order.Item(10, DG_Submit_Order.SelectedRows(0).Index).Value.ToString = "STOCK" Then
                    ' This overwrites the shared Service_ID field that Order_Grid also uses.
                    Service_ID = DG_Submit_Order.Item(9, DG_Submit_Order.SelectedRows(0).Index).Value.ToString
                    sql = " select qty from stock where id =@Service_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Service_ID", Service_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim Qty As String
                    Dim Tbl_Temp = New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(Tbl_Temp)
                    con.Close()
                    DG_Temp.DataSource = Tbl_Temp
                    Qty = DG_Temp(0, 0).Value.ToString
                    ' A STOCK line's quantity is added back to the stock row. For example, stock 5
                    ' plus a line quantity of 2 stores 7.
                    Qty = CDbl(DG_Submit_Order.Item(3, DG_Submit_Order.SelectedRows(0).Index).Value.ToString) + CDbl(Qty)
                    sql = " Update Stock set qty= @Qty where ID = @Service_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Qty", Qty)
                    cmd.Parameters.AddWithValue("@Service_ID", Service_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                End If


                ' The buffer line is removed by its own ID, so other lines with the same item are
                ' kept.
                sql = " Delete Order_Buffer " & _
                          " where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ID", DG_Submit_Order.Item(8, DG_Submit_Order.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            Load_Order_Buffer()
        End If
    End Sub
    ''' <summary>
    ''' Also called directly from Order_Grid with Nothing arguments, so the work lives in
    ''' Submit_Order and does not depend on sender or e.
    ''' </summary>
    Private Sub B_Submit_Order_Click(sender As Object, e As EventArgs) Handles B_Submit_Order.Click
        Submit_Order()
    End Sub
End Class
