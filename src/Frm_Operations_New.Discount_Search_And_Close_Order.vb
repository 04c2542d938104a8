' Handles the line-item price and discount editor, the stock search, and the closing of an order
' on this form. Keystrokes in T_New_Price set the Check_Stop_Discount and Check_Trigger flags,
' which decide which of the two TextChanged handlers may rewrite the other box, and B_Set_Price
' then writes the result and its VAT to Order_Details. B_Search builds a filtered select on Stock,
' falls back to a second connection when nothing is found, and lays the result out in DG_Main by
' column position. Close_Order marks the Order_Main row closed, copies the order's state onto
' Frm_Operation_Close_Order and closes this form. FormClosing then either keeps or deletes the
' order header, depending on whether any detail rows exist. All of them share the form-level sql,
' cmd, adp and con fields, opening and closing con around each statement.
Imports System.Data.SqlClient

Partial Public Class Frm_Operations_New
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts digits, backspace (8), minus (45) and period (46), and drops every other key. Any
    ''' accepted key sets Check_Stop_Discount to "1", so T_Item_Discount_TextChanged stops
    ''' overwriting the price while the user is typing it.
    ''' </summary>
    Private Sub T_New_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Or Asc(e.KeyChar) = 46 Then
            Check_Stop_Discount = "1"
            ' The period leaves Check_Trigger at "0", so a change such as "12" to "12." does not
            ' recompute the discount from a half-typed number. Any other accepted key sets it to
            ' "1", and T_New_Price_TextChanged then derives the discount.
            If Asc(e.KeyChar) = 46 Then
                Check_Trigger = "0"
            Else
                Check_Trigger = "1"
            End If
            ' This default is overridden below only for the minus key.
            e.Handled = False

            ' A minus sign is accepted only while T_New_Price is empty.
            If Asc(e.KeyChar) = 45 Then
                If T_New_Price.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = False
            End If
        Else
            ' The filter acts only on typed keys; text set from code or pasted in reaches
            ' TextChanged unfiltered.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Turns a percentage discount into a price, using the unit Price when "Sales Discount Per
    ''' Unit" is "True" and the line Total_Price otherwise. For example, Price 200 with discount 15
    ''' gives 200 - 200*0.01*15 = 170. Writing T_New_Price.Text raises T_New_Price_TextChanged,
    ''' which recomputes the discount only if Check_Trigger is "1".
    ''' </summary>
    Private Sub T_Item_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Discount.TextChanged
        Try

            ' The price is recalculated only while Check_Stop_Discount is "0", that is, while no
            ' key has been accepted in T_New_Price since the flag was last set back.
            If Check_Stop_Discount = "0" Then
                If Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    T_New_Price.Text = Price - Price * 0.01 * T_Item_Discount.Text
                Else
                    T_New_Price.Text = Total_Price - Total_Price * 0.01 * T_Item_Discount.Text
                End If
            End If
        Catch
            ' Empty or non-numeric discount text fails the implicit conversion and lands here, and
            ' gives back the undiscounted line price.
            T_New_Price.Text = If(Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True", Price, Total_Price)
        End Try


    End Sub

    ''' <summary>
    ''' The inverse of the discount handler: it derives the percentage from the typed price, rounded
    ''' to two decimals. For example, Total_Price 50 and new price 40 give (50-40)/(0.01*50) = 20.
    ''' Writing T_Item_Discount.Text raises T_Item_Discount_TextChanged, which leaves the price
    ''' alone once Check_Stop_Discount is "1".
    ''' </summary>
    Private Sub T_New_Price_TextChanged(sender As Object, e As EventArgs) Handles T_New_Price.TextChanged
        Try
            If Check_Trigger = "1" Then
                If Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    T_Item_Discount.Text = Math.Round(((Price - T_New_Price.Text) / (0.01 * Price)), 2)
                Else
                    T_Item_Discount.Text = Math.Round(((Total_Price - T_New_Price.Text) / (0.01 * Total_Price)), 2)
                End If
            End If
        Catch
            ' Empty or non-numeric price text, such as after backspacing the box clear, fails the
            ' conversion and shows a discount of 0.
            T_Item_Discount.Text = "0"
        End Try

    End Sub

    ''' <summary>
    ''' Tags the close-order form with "VISA" before the shared close path runs. Close_Order
    ''' replaces this tag only when the form's own receiver field is "Report" or "M".
    ''' </summary>
    Private Sub B_Credit_Card_Click(sender As Object, e As EventArgs) Handles B_VISA.Click
        Frm_Operation_Close_Order.Receiver = "VISA"
        Close_Order()

    End Sub

    ''' <summary>
    ''' Both boxes must be non-empty. In per-unit mode the unit price is stored in Price, and the
    ''' line total, the new price times Qty rounded to a whole number, goes into Total_Price and
    ''' final_price. Otherwise the discount percentage is stored and the new price becomes the
    ''' line's final_price. The row is chosen by Sales_Charge_Details_ID.
    ''' </summary>
    Private Sub B_Set_Price_Click(sender As Object, e As EventArgs) Handles B_Set_Price.Click
        If T_Item_Discount.Text <> "" And T_New_Price.Text <> "" Then

            If Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                ' Math.Round with no digit count rounds to a whole number, with midpoints going to
                ' the even neighbour. For example, 12.5 * 3 = 37.5 becomes 38, while 2.5 * 1
                ' becomes 2.
                Final_Price = Math.Round(CDbl(T_New_Price.Text) * Qty)
                sql = " Update Order_Details set 
            Price=@New_Price,Total_Price=@Final_Price,
            final_price =@Final_Price
            where ID = @ID"
            Else
                sql = " Update Order_Details set
                Item_Discount =@Item_Discount, 
                    final_price =@New_Price 
                where ID = @ID"
            End If

            cmd = New SqlCommand(sql, con)
            ' All four parameters are added in both modes, even though each statement names only
            ' some of them.
            cmd.Parameters.AddWithValue("@New_Price", T_New_Price.Text)
            cmd.Parameters.AddWithValue("@Final_Price", If(Final_Price, ""))
            cmd.Parameters.AddWithValue("@Item_Discount", T_Item_Discount.Text)
            cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
            con.Open()
            ' The Finally closes the shared connection even if the update throws, so a later
            ' con.Open on the same object does not fail because it is still open.
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try

            ' VAT is computed from the value in T_New_Price. When Prices_TTC_Flag is not "1" the
            ' price is taken as VAT-exclusive, so 11% of 100 gives 11. When it is "1" the VAT is
            ' taken out of the price, so 111 - 111/1.11 gives 11.
            If Frm_Main.Prices_TTC_Flag.Trim <> "1" Then
                VAT_AMOUNT = VAT_Percentage * 0.01 * CDbl(T_New_Price.Text)
            Else
                VAT_AMOUNT = CDbl(T_New_Price.Text) - CDbl(T_New_Price.Text) / (1 + VAT_Percentage * 0.01)
            End If
            sql = " Update Order_Details set
                VAT_AMOUNT = @VAT_AMOUNT
                where ID = @ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@VAT_AMOUNT", If(VAT_AMOUNT, ""))
            cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Reloads the detail grid so it shows the stored figures, then hides the discount
            ' panel.
            Load_Order_Items()
            P_Discount.Visible = False
        Else
            Cls_Other_Functions.LocalizedMsgBox("New Price and Item Discounts are Mandatory")
        End If
    End Sub

    Private Sub B_Load_Supplier_Click(sender As Object, e As EventArgs) Handles BP_Load_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Order New"
        Frm_LookUp.Show()
    End Sub

    ''' <summary>
    ''' Builds the select from the non-empty filter boxes; every parameter is added whether or not
    ''' its clause is present. The column aliases come from Frm_Main labels and are joined into the
    ''' SQL text. The order of the select list, plus the optional leading Image_DB column, fixes the
    ''' position of every column that the index-based grid layout further down relies on.
    ''' </summary>
    Public Sub B_Search_Click(sender As Object, e As EventArgs) Handles B_Search.Click

        Try
            sql = " Select "

            If Configuration.ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
                sql += " Image_DB,"
            End If
            sql += "  ID,Warehouse,Entry_Date,Barcode,Description,Category,
General1 as  '" + Frm_Main.General1 + "',General2 as  '" + Frm_Main.General2 + "',
General3 as  '" + Frm_Main.General3 + "', General4 as  '" + Frm_Main.General4 + "',
Choice as  '" + Frm_Main.Choice1 + "',
   QTY,Selling_Price_USd as [Selling_Price_" + Frm_Main.Main_Currency_Label + "], Selling_Price_LBP as [Selling_Price_" +
            Frm_Main.Secondary_Currency_Label + "],Selling_Price_Eur,
            Cost_Price_USD as [Cost_Price_" + Frm_Main.Main_Currency_Label + "],Cost_Price_LBP as [Cost_Price_" +
            Frm_Main.Secondary_Currency_Label + "],Cost_Price_EUR,
Cost_Price_Additional,Brand,Choice2 as  '" + Frm_Main.Choice2 + "',
Image_File_Name,Image_File_Directory,
CT_ID,UOM,QTY_PACK,'Primary DB' as [DB],Sale_Discount
From Stock
Where  delete_Flag='0'  "

            ' The primary lookup matches only Stock.Barcode exactly. The secondary query below
            ' also accepts any barcode listed in Stock_Multiple_Barcodes.
            If T_Barcode.Text <> "" Then
                sql &= " and  Barcode=@Barcode  "
            End If

            If T_Choice2.Text <> "" Then
                sql &= " and Choice like @Choice"
            End If


            ' Unless the setting is exactly "True", items with a QTY of zero or less are left out.
            If Configuration.ConfigurationManager.AppSettings.Get("Allow Zero Stock Sales QTY") <> "True" Then
                sql &= "    and QTY >0 "
            End If

            If CB_Category.Text <> "" Then
                sql &= " and CT_ID = @CT_ID "

            End If


            If T_Description.Text <> "" Then
                sql &= " and Description like @Description "
            End If

            If CB_Warehouse.Text <> "" Then
                sql &= " and Warehouse=@Warehouse "
            End If

            sql &= "order by category,Entry_Date,description asc"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
            ' The LIKE patterns are wrapped in % for a contains-match, so "cab" finds "Cable".
            cmd.Parameters.AddWithValue("@Choice", "%" & T_Choice2.Text & "%")
            cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
            cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            adp = New SqlDataAdapter(cmd)
            Dim DT As New DataTable
            con.Open()
            Try
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(DT)
            Finally
                con.Close()
            End Try

            ' The second connection is queried only when the primary one returned no rows. Its
            ' rows are filled into the same DT and tagged 'Seconday DB' in the DB column, which
            ' the row-colouring loop treats as not primary.
            If Configuration.ConfigurationManager.AppSettings.Get("Secondary DB") = "True" And DT.Rows.Count = 0 Then
                Try
                    sql = " Select "

                    If Configuration.ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then

                        sql += " Image_DB,"
                    End If
                    sql += "   ID,Warehouse,Entry_Date,Barcode,Description,Category,
            General1 as  '" + Frm_Main.General1 + "',General2 as  '" + Frm_Main.General2 + "',
            General3 as  '" + Frm_Main.General3 + "', General4 as  '" + Frm_Main.General4 + "',
            Choice as  '" + Frm_Main.Choice1 + "',
              QTY,Selling_Price_USd as [Selling_Price_" + Frm_Main.Main_Currency_Label + "], Selling_Price_LBP as [Selling_Price_" +
            Frm_Main.Secondary_Currency_Label + "],Selling_Price_Eur,
            Cost_Price_USD as [Cost_Price_" + Frm_Main.Main_Currency_Label + "],Cost_Price_LBP as [Cost_Price_" +
            Frm_Main.Secondary_Currency_Label + "],Cost_Price_EUR,
                Cost_Price_Additional,Brand,Choice2 as  '" + Frm_Main.Choice2 + "'
            ,Image_File_Name,Image_File_Directory,
                CT_ID,UOM,QTY_PACK,'Seconday DB' as [DB]
                From Stock
                Where  delete_Flag='0'  "

                    If T_Barcode.Text <> "" Then
                        sql &= " and ( Barcode=@Barcode or barcode in (select barcode from Stock_Multiple_Barcodes where Multiple_Barcode =@Barcode) ) "
                    End If

                    If CB_Category.Text <> "" Then
                        sql &= " and CT_ID = @CT_ID "

                    End If


                    If Configuration.ConfigurationManager.AppSettings.Get("Allow Zero Stock Sales QTY") <> "True" Then
                        sql &= "    and QTY >0 "
                    End If

                    If T_Description.Text <> "" Then
                        sql &= " and Description like @Description "
                    End If

                    If CB_Warehouse.Text <> "" Then
                        sql &= " and Warehouse=@Warehouse "
                    End If

                    sql &= "order by category,Entry_Date,description asc"

                    cmd = New SqlCommand(sql, con2)
                    cmd.Parameters.AddWithValue("@Barcode", T_Barcode.Text)
                    cmd.Parameters.AddWithValue("@CT_ID", If(CT_ID, ""))
                    cmd.Parameters.AddWithValue("@Description", "%" & T_Description.Text & "%")
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    adp = New SqlDataAdapter(cmd)

                    con2.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(DT)
                    con2.Close()
                Catch
                    Try
                        con2.Close()
                    Catch

                    End Try

                End Try
            End If
            DG_Main.DataSource = DT
            ' With an empty DT, Rows(0) throws; the outer Catch swallows it, leaving the grid
            ' bound to the empty table and skipping the layout, focus and auto-order steps below.
            DG_Main.Rows(0).Selected = False
            With DG_Main
                .EditMode = DataGridViewEditMode.EditOnEnter
                .Name = "DG_Main"
                ' All column references from here on are positional and must follow the select
                ' list above.
                DG_Main.Columns(0).Width = 60
                DG_Main.Columns(1).Width = 120
                DG_Main.Columns(6).Width = 350
                DG_Main.Columns(2).Visible = False
                DG_Main.Columns(20).Visible = False
                DG_Main.Columns(17).Visible = False
                DG_Main.Columns(18).Visible = False
                DG_Main.Columns(19).Visible = False
                DG_Main.Columns(23).Visible = False
                DG_Main.Columns(24).Visible = False
                DG_Main.Columns(25).Visible = False

                ' Hides the optional stock columns only when the setting is exactly "False".
                If Configuration.ConfigurationManager.AppSettings.Get("Stock Optional Items") = "False" Then
                    DG_Main.Columns(4).Visible = False
                    DG_Main.Columns(8).Visible = False
                    DG_Main.Columns(9).Visible = False
                    DG_Main.Columns(10).Visible = False
                    DG_Main.Columns(11).Visible = False
                    DG_Main.Columns(12).Visible = False
                    DG_Main.Columns(20).Visible = False
                    DG_Main.Columns(22).Visible = False
                End If


                ' A secondary currency label of "-" hides the columns that carry that currency.
                If Frm_Main.Secondary_Currency_Label = "-" Then
                    DG_Main.Columns(15).Visible = False
                    DG_Main.Columns(18).Visible = False
                End If

                DG_Main.Columns(16).Visible = False
                DG_Main.Columns(19).Visible = False

                If Configuration.ConfigurationManager.AppSettings.Get("Image") <> "True" Then
                    DG_Main.Columns(24).Visible = False
                    DG_Main.Columns(23).Visible = False
                    DG_Main.Columns(1).Visible = False
                End If
                ' The Do loop runs its body before testing, once per grid row. Rows whose DB
                ' column is not "Primary DB" are painted yellow. The image columns and files are
                ' handled only when "Images Location" equals "lOCAL" with that exact case. The
                ' first exception, such as a missing image file, ends the loop, so later rows are
                ' left uncoloured and without images.
                Try
                    Dim i As Int16 = 0
                    Do
                        If DG_Main.Item(28, i).Value.ToString <> "Primary DB" Then
                            DG_Main.Rows(i).DefaultCellStyle.BackColor = Color.Yellow
                            DG_Main.Rows(i).DefaultCellStyle.ForeColor = Color.Black
                        End If
                        If Configuration.ConfigurationManager.AppSettings.Get("Images Location") = "lOCAL" Then

                            If Configuration.ConfigurationManager.AppSettings.Get("Image") = "True" Then
                                DG_Main.Columns(1).Visible = True
                                DG_Main.Columns(24).Visible = True
                                DG_Main.Columns(23).Visible = True
                                ' Read through a managed stream: under Mono, FromFile hands the "\" in the path to GDI+ unmapped.
                                DG_Main.Rows(i).Cells(1).Value = System.Drawing.Image.FromStream(New System.IO.MemoryStream(System.IO.File.ReadAllBytes(DG_Main.Item(24, i).Value.ToString())))
                            Else
                                DG_Main.Columns(1).Visible = False
                            End If
                        End If
                        i = i + 1
                    Loop Until i = DG_Main.Rows.Count
                Catch

                End Try
            End With
            If Configuration.ConfigurationManager.AppSettings.Get("Image") = "True" Then
                ' The cast assumes that column 1 is an image column whenever "Image" is "True".
                CType(DG_Main.Columns(1), DataGridViewImageColumn).ImageLayout = DataGridViewImageCellLayout.Stretch
            End If


            Dim Qty_Text As String
            Qty_Text = T_Item_Qty.Text

            ' Moves focus to the quantity box, with its text selected, so a quantity can be typed
            ' straight after a search.
            T_Item_Qty.Focus()
            T_Item_Qty.SelectAll()

            ' A single match with "Automatic Stock Order" set to "True" goes to Order_Main_Grid
            ' without a further click.
            If DT.Rows.Count = 1 And Configuration.ConfigurationManager.AppSettings.Get("Automatic Stock Order") = "True" Then
                Order_Main_Grid()
            End If

        Catch
        End Try
    End Sub

    Private Sub B_Close_Order_Click(sender As Object, e As EventArgs) Handles B_Close_Order.Click
        ' Clears the tag so that a "VISA" set by an earlier card close on the same close-order
        ' form instance does not carry over.
        Frm_Operation_Close_Order.Receiver = ""
        Close_Order()
    End Sub

    ''' <summary>
    ''' Proceeds only when Transaction_Failed is "0", the order has detail rows and nothing waits in
    ''' DG_Submit_Order. The user must also confirm, and No is the default button. The update closes
    ''' the row only if it is still open (O_status '0') and matches the date and counter, so a row
    ''' that is already closed is left unchanged.
    ''' </summary>
    Sub Close_Order()
        If Transaction_Failed = "0" Then
            If DG_Details.RowCount = 0 Then
                Cls_Other_Functions.LocalizedMsgBox("You Can't Close and empty Order")
            ElseIf DG_Submit_Order.RowCount > 0 Then
                Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            Else
                Dim res As New MsgBoxResult
                res = Cls_Other_Functions.LocalizedMsgBox("Are you sure you want to Close Order #" + O_ID + " ?", MsgBoxStyle.YesNo + MsgBoxStyle.Critical + MsgBoxStyle.DefaultButton2, "Confirm!")
                If res = MsgBoxResult.Yes Then
                    sql = " Update Order_Main set Sales_Source=@Sales_Source,
                    Warehouse =@Warehouse, 
                    A_ID=@A_ID,Col_ID=@Col_ID,C_ID=@C_ID,
                    O_status ='1' where O_ID =@O_ID  and O_date=@O_date 
                    and O_status='0' and Counter =@Counter "
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Sales_Source", CB_Source.Text)
                    cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                    cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
                    cmd.Parameters.AddWithValue("@Col_ID", If(Col_ID, ""))
                    cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
                    cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                    cmd.Parameters.AddWithValue("@O_date", If(Entry_date, ""))
                    cmd.Parameters.AddWithValue("@Counter", If(Frm_Main.Counter, ""))
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                    If Client_Discount <> "" And Client_Discount <> "0" Then
                        Frm_Operation_Close_Order.T_Remarks.Text = "Fidelity Client Discount"
                    End If

                    ' A_ID becomes "0" only after the database update has already used the earlier
                    ' value, and the form field itself keeps the "0".
                    If A_ID = "" Then
                        A_ID = "0"
                    End If
                    Frm_Operation_Close_Order.A_ID = A_ID
                    Frm_Operation_Close_Order.Col_Id = Col_ID

                    Frm_Operation_Close_Order.T_O_ID.Text = O_ID
                    Frm_Operation_Close_Order.T_Entry_Date.Text = Entry_date
                    Frm_Operation_Close_Order.Client = T_Client_Name.Text
                    Frm_Operation_Close_Order.Client_Room = Client_Room


                    Frm_Operation_Close_Order.L_Before_Discount.Text = L_Before_Discount.Text
                    Frm_Operation_Close_Order.Before_Discount = Before_Discount
                    Frm_Operation_Close_Order.Warehouse = CB_Warehouse.Text

                    Frm_Operation_Close_Order.T_Operation_Day.Text = Operation_Day
                    Frm_Operation_Close_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
                    Frm_Operation_Close_Order.T_Shift_ID.Text = Shift_ID

                    If CB_Send_SMS.Checked = True Then
                        Frm_Operation_Close_Order.CB_Send_SMS.Checked = True
                    End If
                    ' A "Report" or "M" tag is passed on to the close form and then cleared, so it
                    ' does not affect the next close.
                    If receiver = "Report" Then
                        Frm_Operation_Close_Order.Receiver = "Report"
                        receiver = ""
                    ElseIf receiver = "M" Then
                        Frm_Operation_Close_Order.Receiver = "M"
                        Frm_Operation_Close_Order.T_Operation_Day.Text = Operation_Day
                        Frm_Operation_Close_Order.T_Operation_Day_Order_ID.Text = Operation_Day_Order_ID
                        Frm_Operation_Close_Order.T_Shift_ID.Text = Shift_ID
                        receiver = ""
                    End If
                    Frm_Operation_Close_Order.C_ID = C_ID
                    If receiver = "M" Then
                        Frm_Operation_Close_Order.Receiver = "M"
                    End If


                    Frm_Operation_Close_Order.Show()
                    ' Closing raises FormClosing; because DG_Details has rows at this point, that
                    ' handler takes its update path rather than deleting the order.
                    Me.Close()

                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' A pending submission cancels the close. Otherwise an order with detail rows gets its C_ID
    ''' saved, and one with no rows has its Order_Main header deleted, so an abandoned empty order
    ''' leaves no header behind. Database errors are ignored so the form can still close. The
    ''' counter is reloaded from configuration even when the close was cancelled.
    ''' </summary>
    Private Sub Frm_Operations_New_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        If DG_Submit_Order.Rows.Count > 0 Then
            Cls_Other_Functions.LocalizedMsgBox("You Have Pending Order for submission")
            e.Cancel = True
        Else
            Try
                If DG_Details.Rows.Count <> 0 Then

                    sql = "update Order_Main set C_ID=@C_ID where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
                    cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                    cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
                    cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
                    cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()
                Else

                    sql = "Delete Order_Main where O_ID =@O_ID and Operation_Day =@Operation_Day and Operation_Day_Order_Id=@Operation_Day_Order_ID  and Shift_ID=@Shift_ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@O_ID", If(O_ID, ""))
                    cmd.Parameters.AddWithValue("@Operation_Day", If(Operation_Day, ""))
                    cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", If(Operation_Day_Order_ID, ""))
                    cmd.Parameters.AddWithValue("@Shift_ID", If(Shift_ID, ""))
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()


                End If

            Catch
            End Try

        End If
        Frm_Main.Counter = Configuration.ConfigurationSettings.AppSettings.Get("Counter")
        Frm_Main.Load_Orders_Counter()
    End Sub


End Class
