' Handles the event logic of an order-entry form: license lookup for a chosen customized
' description, selling the ticked stock rows, computing change due across two currencies, category
' lookup, deleting an order line, scrolling, cash closing and a bounded discount input. Every
' database step reuses the class-level fields sql, cmd, adp and con, opening con just before a
' query runs and closing it right after. Each handler therefore rebuilds cmd and adp before use.
' Deleting a line soft-flags it, then reverses its effect on stock quantities or service account
' balances and writes trace or statement rows. It finishes by reloading the order items. Results
' are also left in shared fields such as License_Flag, CT_ID, Description, Qty and TYPE.
Imports System.Drawing
Imports System.Drawing.Drawing2D
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Imaging
Imports System.Math
Imports System.Web
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports System.Windows.Forms.DataVisualization.Charting
Imports DPFP
Imports DPFP.Capture
Imports Seagull.BarTender.Print
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.Configuration

Partial Public Class Frm_Operations_New

    Inherits System.Windows.Forms.Form


    Private Sub P_Stock_Filter_Paint(sender As Object, e As PaintEventArgs) Handles P_Stock_Filter.Paint

    End Sub

    ''' <summary>
    ''' Sets License_Flag to 1 only when the first row matching the chosen description has License
    ''' "1", and then opens the license-date popup. Empty text, no matching row, any other License
    ''' value or any exception all leave License_Flag at 0.
    ''' </summary>
    Private Sub CB_Customized_Description_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Customized_Description.SelectedIndexChanged
        Try

            If CB_Customized_Description.Text <> "" Then

                sql = "Select License from Setup_Customized_Description where 
                Customized_Description=@Customized_Description
                "

                ' The description is passed as a parameter, so quotes in the combo text need no
                ' escaping here.
                cmd = New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", CB_Customized_Description.Text)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt_ As New DataTable

                ' Because the connection is opened explicitly, Fill leaves it open, so the Close
                ' below is what releases it.
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt_)
                con.Close()
                If dt_.Rows.Count > 0 Then

                    ' Trim lets a padded value such as "1 " still count as licensed.
                    If dt_.Rows(0)("License").ToString.Trim = "1" Then
                        License_Flag = 1
                        ' The popup's description box is filled before Show so it opens already
                        ' showing the chosen item.
                        Frm_Popup_License_Date.T_Description.Text = CB_Customized_Description.Text
                        Frm_Popup_License_Date.Show()
                    Else
                        License_Flag = 0
                    End If
                Else
                    License_Flag = 0
                End If
            Else
                License_Flag = 0
            End If

        Catch ex As Exception
            License_Flag = 0

        End Try
    End Sub

    Private Sub T_Barcode_TextChanged(sender As Object, e As EventArgs) Handles T_Barcode.TextChanged

    End Sub

    Private Sub T_Item_Qty_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Qty.TextChanged
    End Sub

    ''' <summary>
    ''' Close_Order runs after the close-order form gets its receiver and the "Cash USD" currency
    ''' string, so it sees these values.
    ''' </summary>
    Private Sub B_Cash_1_Click_1(sender As Object, e As EventArgs) Handles B_Cash_1.Click
        Frm_Operation_Close_Order.Receiver = "CASH"
        Frm_Operation_Close_Order.Payment_Currency = "Cash USD"
        Close_Order()
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click

    End Sub

    Private Sub Label9_Click(sender As Object, e As EventArgs) Handles Label9.Click

    End Sub


    ''' <summary>
    ''' Wired to two buttons. Walks every grid row and calls Sell_Item for each row whose first cell
    ''' is ticked, then reloads the grid from stock and clears the quantity box.
    ''' </summary>
    Private Sub B_Sell_Selected_Rows_Click(sender As Object, e As EventArgs) Handles B_Sell_Selected_Rows.Click, Button13.Click

        Dim Num_Rows As String
        Num_Rows = DG_Main.Rows.Count

        ' The guard is needed because Do...Loop Until runs its body before testing. With zero rows
        ' it would read cell (0,0) and then count past 0 without ever matching Rows.Count.
        If DG_Main.Rows.Count >= 1 Then


            Dim i As Integer
            i = 0
            Do

                ' The row index is published in the shared field SelectedRow_Number ahead of each
                ' Sell_Item call.
                SelectedRow_Number = i
                Dim Check As Boolean
                ' The cell value is converted to Boolean. With three rows ticked True, False,
                ' True, Sell_Item runs for i = 0 and i = 2 only.
                Check = DG_Main.Item(0, i).Value
                If Check = True Then

                    Sell_Item()
                End If

                i = i + 1
            Loop Until i = DG_Main.Rows.Count

            ' The grid is rebound with the stock column layout, filtered to ID '0'.
            sql = " Select "
            ' The image column is selected first only when the "Images Location" app setting
            ' equals "DB".
            If System.Configuration.ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
                sql += " Image_DB,"
            End If
            ' General1 to General4 are aliased with captions taken from Frm_Main. Single quotes
            ' are doubled so a caption like Men's becomes 'Men''s' and the alias literal stays
            ' valid.
            sql += "  ID,Entry_Date,Barcode,Description,Category ,
                General1 as  '" & Replace(Frm_Main.General1, "'", "''") & "',
                General2 as  '" & Replace(Frm_Main.General2, "'", "''") & "',General3 as  '" & Replace(Frm_Main.General3, "'", "''") & "',
                General4 as  '" & Replace(Frm_Main.General4, "'", "''") & "',QTY,Selling_Price_USd, 
                Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,Cost_Price_LBP,
                Cost_Price_EUR 
                From stock where ID ='0'"

            cmd = New SqlClient.SqlCommand(sql, con)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()

            adp.Fill(dt)
            con.Close()
            DG_Main.DataSource = dt

            T_Item_Qty.Clear()
        End If

    End Sub


    ''' <summary>
    ''' Converts both paid amounts into the main currency, subtracts the total and shows the
    ''' difference in both currencies with a RETURN or REMAINING label. The text boxes are used in
    ''' arithmetic through implicit string-to-number conversion, so non-numeric text raises an
    ''' exception, and this method has no handler for it.
    ''' </summary>
    Sub Cal_Returns()

        ' Nothing is computed until a total exists, so typing a payment before the order has a
        ' total leaves the result boxes unchanged.
        If T_Total_TTC.Text <> "" Then

            Dim Paid_USD As String
            Dim Paid_LBP As String
            Paid_USD = T_AMOUNT_PAID.Text
            Paid_LBP = T_AMOUNT_PAID_Sec.Text

            ' An empty box counts as zero, so one currency alone still gives a result.
            If Paid_USD = "" Then Paid_USD = "0"
            If Paid_LBP = "" Then Paid_LBP = "0"

            ' The "Currency Control" setting picks how the secondary amount becomes main currency.
            ' With "Multiply" it is multiplied by Frm_Main.LBP_RATE_SELL. Otherwise it is divided,
            ' e.g. 10 plus 90000 at rate 90000 gives 11.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                Paid_USD = Math.Round((Paid_USD + Paid_LBP * Frm_Main.LBP_RATE_SELL), 2)
            Else
                Paid_USD = Math.Round((Paid_USD + Paid_LBP / Frm_Main.LBP_RATE_SELL), 2)
            End If


            ' Math.Round with no digits argument rounds to a whole number, using banker's rounding
            ' by default, so 2.5 becomes 2 and 3.5 becomes 4.
            T_REMAINING.Text = Math.Round(Paid_USD - T_Total_TTC.Text)

            ' The secondary remaining uses the inverse operation of the step above. Continuing the
            ' example, paid 11 against total 8 leaves 3, and the divide mode shows 3 * 90000 =
            ' 270000.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
                T_REMAINING_Sec.Text = Math.Round(T_REMAINING.Text / Frm_Main.LBP_RATE_SELL, 2)
            Else
                T_REMAINING_Sec.Text = Math.Round(T_REMAINING.Text * Frm_Main.LBP_RATE_SELL, 2)
            End If

            ' Zero counts as RETURN, so an exact payment shows green.
            If T_REMAINING.Text >= 0 Then
                L_REMAINING_Main.ForeColor = Color.Green
                L_REMAINING_Main.Text = "RETURN"
            Else
                L_REMAINING_Main.ForeColor = Color.Red
                L_REMAINING_Main.Text = "REMAINING"
            End If

        End If
    End Sub
    ''' <summary>
    ''' Recomputes on every keystroke in the main paid box.
    ''' </summary>
    Private Sub T_AMOUNT_PAID_TextChanged(sender As Object, e As EventArgs) Handles T_AMOUNT_PAID.TextChanged
        Cal_Returns()
    End Sub
    Private Sub P_Stock_Grid_Paint(sender As Object, e As PaintEventArgs) Handles P_Stock_Grid.Paint

    End Sub
    Private Sub T_Customized_Cost_Price_TextChanged(sender As Object, e As EventArgs) Handles T_Customized_Cost_Price.TextChanged


    End Sub


    Private Sub CB_Warehouse_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Warehouse.SelectedIndexChanged

    End Sub

    Private Sub T_Customized_Price_TextChanged(sender As Object, e As EventArgs) Handles T_Customized_Price.TextChanged

    End Sub

    ''' <summary>
    ''' The secondary paid box triggers the same recalculation, so either box keeps the result
    ''' current.
    ''' </summary>
    Private Sub T_AMOUNT_PAID_Sec_TextChanged(sender As Object, e As EventArgs) Handles T_AMOUNT_PAID_Sec.TextChanged
        Cal_Returns()
    End Sub

    Private Sub CB_Send_SMS_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Send_SMS.CheckedChanged


    End Sub

    Private Sub P_Details_Paint(sender As Object, e As PaintEventArgs) Handles P_Details.Paint

    End Sub

    ''' <summary>
    ''' Stores in CT_ID the ID of the first non-deleted category whose name matches the combo text.
    ''' When nothing matches, Rows(0) throws and the handler sets CT_ID to an empty string.
    ''' </summary>
    Private Sub CB_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Category.SelectedIndexChanged
        Try

            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "

            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category.Text)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable

            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()

            CT_ID = dt.Rows(0).ItemArray(0).ToString

        Catch ex As Exception
            CT_ID = ""

        End Try
    End Sub

    Private Sub T_Description_TextChanged(sender As Object, e As EventArgs) Handles T_Description.TextChanged

    End Sub

    Private Sub DG_FAST_HEADER_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_FAST_HEADER.CellContentClick

    End Sub

    ''' <summary>
    ''' Soft-deletes the selected order line and then reverses its side effects. A STOCK line
    ''' returns its quantity to stock and logs a trace. A SERVICE line may adjust a service account
    ''' balance, return stock by barcode, or both. The order items are reloaded at the end.
    ''' </summary>
    Private Sub B_Delete_Item_Click(sender As Object, e As EventArgs) Handles B_Delete_Item.Click

        ' Deletion proceeds when the login access-right text is anything but "0", or when the
        ' "Allow Delete" app setting is "True".
        If Frm_Login.T_Access_Right.Text <> "0" Or System.Configuration.ConfigurationManager.AppSettings.Get("Allow Delete") = "True" Then

            Dim Message_1, Style_1, Message_2
            Message_1 = "Are you sure you want to Delete the Selected Entry ?"
            ' vbDefaultButton2 makes No the default, so pressing Enter does not delete.
            Style_1 = vbYesNo + vbCritical + vbDefaultButton2
            Message_2 = "Confirm Delete !"

            Dim A As Object
            A = Cls_Other_Functions.LocalizedMsgBox(Message_1, Style_1, Message_2)
            If A = vbYes Then

                ' Column layout used below: 1 description, 2 price, 3 quantity, 4 total, 5
                ' discount, 6 final price, 7 category, 8 order detail ID, 9 line type, 10 stock or
                ' service ID. With no row selected, SelectedRows(0) throws, and this handler does
                ' not catch it.
                Description = DG_Details.Item(1, DG_Details.SelectedRows(0).Index).Value.ToString
                Price = DG_Details.Item(2, DG_Details.SelectedRows(0).Index).Value.ToString
                Qty = DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows(0).Index).Value.ToString
                Category = DG_Details.Item(7, DG_Details.SelectedRows(0).Index).Value.ToString
                TYPE = DG_Details.Item(9, DG_Details.SelectedRows(0).Index).Value.ToString
                Service_ID = DG_Details.Item(10, DG_Details.SelectedRows(0).Index).Value.ToString

                ' The row is flagged rather than removed and keeps the deleting user and time. Now
                ' is stored as text in the local date format.
                sql = " Update Order_Details set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User =@Delete_User where ID= @ID"

                cmd = New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                cmd.Parameters.AddWithValue("@ID", DG_Details.Item(8, DG_Details.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()

                ' For stock lines the sold quantity goes back onto the stock row named by column
                ' 10.
                If TYPE = "STOCK" Then

                    sql = " select qty from stock where id =@ID"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", Service_ID)
                    adp = New SqlClient.SqlDataAdapter(cmd)
                    Dim qty_Stock As String
                    Dim dt As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    con.Close()
                    ' The current quantity is read through DG_Temp's first cell after binding the
                    ' result table.
                    DG_Temp.DataSource = dt
                    qty_Stock = DG_Temp.Item(0, 0).Value.ToString

                    ' Example: a deleted line of 2 on a stock row holding 5 writes back 7.
                    qty_Stock = CDbl(DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString) + CDbl(qty_Stock)

                    sql = " Update Stock set qty= @Qty where ID = @ID"
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Qty", qty_Stock)
                    cmd.Parameters.AddWithValue("@ID", Service_ID)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()


                    ' Barcode, warehouse and expiry data are reloaded from the stock row because
                    ' the trace insert and the expiry refresh both need them.
                    sql = "Select Barcode,Description,Category,Warehouse,
                        Expiry_Flag,Expiry_Date, Sale_Discount
                    from Stock where ID =@ID "

                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", Service_ID)
                    adp = New SqlClient.SqlDataAdapter(cmd)
                    Dim dt_ As New DataTable
                    Dim Barcode As String
                    Dim Description_ As String
                    Dim Category_ As String
                    Dim Warehouse As String
                    Dim Expiry_Flag, Expiry_Date As String

                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt_)
                    con.Close()
                    Barcode = dt_.Rows(0).ItemArray(0).ToString
                    Description_ = dt_.Rows(0).ItemArray(1).ToString
                    Category_ = dt_.Rows(0).ItemArray(2).ToString
                    Warehouse = dt_.Rows(0).Item("Warehouse").ToString
                    Expiry_Flag = dt_.Rows(0).Item("Expiry_Flag").ToString.Trim
                    Expiry_Date = dt_.Rows(0).Item("Expiry_Date").ToString

                    ' The expiry refresh runs only for expiry-tracked items, adding the line
                    ' quantity back with the source "Sales Order Delete".
                    If Expiry_Flag = "1" Then
                        Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode, DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString, Expiry_Date, Warehouse, "Add", "Sales Order Delete")
                    End If

                    '5/5/2022 added sale discount in trace table 
                    sql = "Insert into Stock_Trace( Sale_Discount,Warehouse,Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@Sale_Discount,@Warehouse,@Barcode,@Description,@Category,@QTY,@Entry_Date,@Last_Modified,@Last_Modified_by ,'Sales Delete',@Client)"

                    ' The trace row records the line's own quantity Qty, not the new stock total,
                    ' under the source 'Sales Delete'.
                    cmd = New SqlClient.SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@Sale_Discount", dt_.Rows(0).Item("Sale_Discount").ToString)
                    cmd.Parameters.AddWithValue("@Warehouse", dt_.Rows(0).Item("warehouse").ToString)
                    cmd.Parameters.AddWithValue("@Barcode", Barcode)
                    cmd.Parameters.AddWithValue("@Description", Description_)
                    cmd.Parameters.AddWithValue("@Category", Category_)
                    cmd.Parameters.AddWithValue("@QTY", Qty)
                    cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                    cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                    cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                    cmd.Parameters.AddWithValue("@Client", T_Client_Name.Text)
                    con.Open()
                    cmd.ExecuteNonQuery()
                    con.Close()


                    If Category = "GIFT VOUCHER" Then

                    End If

                ElseIf TYPE = "SERVICE" Then

                    ' For service lines, column 14 equal to "1" means the line moved a service
                    ' account. Column 15 holds the account, column 16 the movement, and column 19
                    ' the charge per unit.
                    If DG_Details.Item(14, DG_Details.SelectedRows(0).Index).Value.ToString.Trim = "1" Then

                        Dim Account_ As String
                        Dim Mvt As String
                        Dim Sales_Charges As String

                        Account_ = DG_Details.Item(15, DG_Details.SelectedRows(0).Index).Value.ToString.Trim
                        Mvt = DG_Details.Item(16, DG_Details.SelectedRows(0).Index).Value.ToString.Trim
                        Sales_Charges = DG_Details.Item(19, DG_Details.SelectedRows(0).Index).Value.ToString.Trim

                        sql = "Select Balance from Setup_Accounts_Services where ID=@ID "
                        cmd = New SqlClient.SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@ID", Account_)
                        adp = New SqlClient.SqlDataAdapter(cmd)
                        Dim dt_3 As New DataTable
                        Dim Balance As String
                        Dim New_balance As String

                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dt_3)
                        con.Close()

                        ' An empty quantity is treated as 1 before scaling. For example, a charge
                        ' of 5 with quantity 3 gives 15.
                        If Qty = "" Then Qty = "1"
                        Balance = dt_3.Rows(0).ItemArray(0).ToString
                        Sales_Charges = Sales_Charges * Qty

                        ' The original movement is reversed. For "Add", the charges are subtracted
                        ' and logged as a credit ('Return Add'), e.g. 100 becomes 85. For any
                        ' other value, they are added and logged as a debit, e.g. 100 becomes 115.
                        If Mvt = "Add" Then
                            New_balance = Balance - Sales_Charges
                            sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                            cmd = New SqlClient.SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Balance", New_balance)
                            cmd.Parameters.AddWithValue("@ID", Account_)
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()


                            ' The statement row keeps the balance before and after, priority '3',
                            ' the client C_ID and Sales_Charge_Details_ID. The & "" pass these as
                            ' strings even when they are Nothing.
                            sql = " Insert Into Service_Account_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Warehouse,@Entry_date,'0',@Credit,@balance_before,@balance_after,'Return Add',@A_ID,@C_ID,@R_ID,'3')"
                            cmd = New SqlClient.SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                            cmd.Parameters.AddWithValue("@Entry_date", CStr(Now))
                            cmd.Parameters.AddWithValue("@Credit", Sales_Charges)
                            cmd.Parameters.AddWithValue("@balance_before", Balance)
                            cmd.Parameters.AddWithValue("@balance_after", New_balance)
                            cmd.Parameters.AddWithValue("@A_ID", Account_)
                            cmd.Parameters.AddWithValue("@C_ID", C_ID & "")
                            cmd.Parameters.AddWithValue("@R_ID", Sales_Charge_Details_ID & "")
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()
                        Else
                            ' CDbl forces numeric addition, because + on two strings would
                            ' concatenate them instead.
                            New_balance = CDbl(Balance) + CDbl(Sales_Charges)

                            sql = "Update  Setup_Accounts_Services set Balance =@Balance where ID=@ID  "
                            cmd = New SqlClient.SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Balance", New_balance)
                            cmd.Parameters.AddWithValue("@ID", Account_)
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()
                            sql = " Insert Into Service_Account_Statement ( Warehouse,Entry_date,Debit,Credit,balance_before,balance_after,Reference,A_ID,C_ID,R_ID,Priority) values (@Warehouse,@Entry_date,@Debit,'0',@balance_before,@balance_after,'Retrun-Delete',@A_ID,@C_ID,@R_ID,'3')"
                            cmd = New SqlClient.SqlCommand(sql, con)
                            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
                            cmd.Parameters.AddWithValue("@Entry_date", CStr(Now))
                            cmd.Parameters.AddWithValue("@Debit", Sales_Charges)
                            cmd.Parameters.AddWithValue("@balance_before", Balance)
                            cmd.Parameters.AddWithValue("@balance_after", New_balance)
                            cmd.Parameters.AddWithValue("@A_ID", Account_)
                            cmd.Parameters.AddWithValue("@C_ID", C_ID & "")
                            cmd.Parameters.AddWithValue("@R_ID", Sales_Charge_Details_ID & "")
                            con.Open()
                            cmd.ExecuteNonQuery()
                            con.Close()
                        End If

                    End If

                    ' Column 17 equal to "1" means the service also consumed a stock item, whose
                    ' barcode is in column 18. That quantity is returned as well, independent of
                    ' the account step above.
                    If DG_Details.Item(17, DG_Details.SelectedRows(0).Index).Value.ToString.Trim = "1" Then

                        sql = " select Barcode,Description,Category,qty,Warehouse,Sale_Discount from stock where Barcode =@Barcode and Delete_Flag='0' "
                        cmd = New SqlClient.SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Barcode", DG_Details.Item(18, DG_Details.SelectedRows(0).Index).Value.ToString.Trim)
                        adp = New SqlClient.SqlDataAdapter(cmd)
                        Dim qty_Stock As String
                        Dim Barcode_ As String
                        Dim Description_ As String
                        Dim Category_ As String
                        Dim dt As New DataTable
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(dt)
                        con.Close()
                        Barcode_ = dt.Rows(0).ItemArray(0).ToString
                        Description_ = dt.Rows(0).ItemArray(1).ToString
                        Category_ = dt.Rows(0).ItemArray(2).ToString
                        qty_Stock = dt.Rows(0).ItemArray(3).ToString

                        ' The new quantity is the line's quantity plus the first matching stock
                        ' row's quantity.
                        qty_Stock = CDbl(DG_Details.Item(3, DG_Details.SelectedRows(0).Index).Value.ToString) + CDbl(qty_Stock)

                        ' Rows are matched by barcode rather than ID, limited to non-deleted rows
                        ' as in the select above.
                        sql = " Update Stock set qty= @Qty where Barcode = @Barcode and delete_Flag='0'"
                        cmd = New SqlClient.SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Qty", qty_Stock)
                        cmd.Parameters.AddWithValue("@Barcode", DG_Details.Item(18, DG_Details.SelectedRows(0).Index).Value.ToString.Trim)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()


                        ' This trace row uses the source 'Sales Service Delete', which sets it
                        ' apart from stock-line deletions.
                        sql = "Insert into Stock_Trace(Sale_Discount,Warehouse,Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@Sale_Discount,@Warehouse,@Barcode,@Description,@Category,@QTY,@Entry_Date,@Last_Modified,@Last_Modified_by ,'Sales Service Delete',@Client)"
                        cmd = New SqlClient.SqlCommand(sql, con)
                        cmd.Parameters.AddWithValue("@Sale_Discount", dt.Rows(0).Item("Sale_Discount").ToString)
                        cmd.Parameters.AddWithValue("@Warehouse", dt.Rows(0).Item("Warehouse").ToString)
                        cmd.Parameters.AddWithValue("@Barcode", Barcode_)
                        cmd.Parameters.AddWithValue("@Description", Description_)
                        cmd.Parameters.AddWithValue("@Category", Category_)
                        cmd.Parameters.AddWithValue("@QTY", Qty)
                        cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
                        cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
                        cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
                        cmd.Parameters.AddWithValue("@Client", T_Client_Name.Text)
                        con.Open()
                        cmd.ExecuteNonQuery()
                        con.Close()

                    End If

                End If

                ' The discount panel is hidden and the items reloaded so the grid and totals no
                ' longer show the deleted line.
                P_Discount.Visible = False
                Load_Order_Items()

            End If
        End If
    End Sub

    ''' <summary>
    ''' Scrolls both grids up one row. Each grid has its own Try, so a failure on one, such as index
    ''' -1 at the top or an empty grid, does not stop the other.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BP_Scroll_Up.Click
        Try
            DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.FirstDisplayedScrollingRowIndex - 1
        Catch ex As Exception

        End Try
        Try
            DG_Main.FirstDisplayedScrollingRowIndex = DG_Main.FirstDisplayedScrollingRowIndex - 1

        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the scroll-up handler. Moving past the last row throws, and the exception is
    ''' swallowed per grid.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles BP_Scroll_Down.Click
        Try
            DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.FirstDisplayedScrollingRowIndex + 1
        Catch ex As Exception

        End Try
        Try
            DG_Main.FirstDisplayedScrollingRowIndex = DG_Main.FirstDisplayedScrollingRowIndex + 1

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Wired to two buttons. A gift voucher needs a client, so it stops when C_ID is empty.
    ''' </summary>
    Private Sub B_Add_Voucher_Click(sender As Object, e As EventArgs) Handles B_Add_Voucher.Click, Button12.Click

        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection is mandatory")
            Exit Sub
        Else

            ' Client name, client ID, order ID, counter and entry date are handed to the voucher
            ' form before Show so it opens already tied to this order.
            Frm_Operations_Gift_Voucher_New.T_Name_From.Text = T_Client_Name.Text
            Frm_Operations_Gift_Voucher_New.C_ID_From = C_ID
            Frm_Operations_Gift_Voucher_New.O_ID = O_ID
            Frm_Operations_Gift_Voucher_New.Counter = Counter
            Frm_Operations_Gift_Voucher_New.Entry_Date = Entry_date
            Frm_Operations_Gift_Voucher_New.Show()

        End If

    End Sub

    ''' <summary>
    ''' Same as the other cash button, but with the "Cash LBP" currency string.
    ''' </summary>
    Private Sub B_Cash_2_Click(sender As Object, e As EventArgs) Handles B_Cash_2.Click

        Frm_Operation_Close_Order.Receiver = "CASH"
        Frm_Operation_Close_Order.Payment_Currency = "Cash LBP"
        Close_Order()
    End Sub

    Private Sub T_Client_Name_TextChanged(sender As Object, e As EventArgs) Handles T_Client_Name.TextChanged

    End Sub

    ''' <summary>
    ''' Allows backspace, and digits only while the text stays at most 100, judged as if the key
    ''' were typed at the end. For example, "9" then "5" gives 95 and is accepted, while "10" then
    ''' "5" gives 105 and is rejected. Every other key is blocked.
    ''' </summary>
    Private Sub T_Item_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Discount.KeyPress
        If e.KeyChar = ChrW(Keys.Back) Then
        ElseIf Char.IsNumber(e.KeyChar) Then
            If CDbl(T_Item_Discount.Text & e.KeyChar.ToString) <= 100 Then
                e.Handled = False
                ' An accepted digit resets Check_Stop_Discount to "0".
                Check_Stop_Discount = "0"
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If

    End Sub
End Class
