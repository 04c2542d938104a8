' Adds the stock item selected in DG_Main to the open order, opens client and line-discount
' editors from this form, and sets up the scale's serial port. Order_Main_Grid reads the selected
' row by fixed column positions and prices it for the configured currency mode. Inside one
' transaction it then writes Order_Buffer, deducts Stock, optionally updates expiry stock and logs
' Stock_Trace; only after a commit does it reload the buffer and submit. Every method reuses the
' shared form fields sql, cmd, adp and con, so each one overwrites what the previous one left
' there. The two double-click handlers copy grid or Clients values into other forms before showing
' them, and the scale timer polls Load_Balance_Connection.
Imports System.Data.SqlTypes
Imports System.Drawing.Imaging
Imports System.IO.Ports
Partial Public Class Frm_Operations_New
    Inherits Form

    ''' <summary>
    ''' Needs a chosen client (C_ID) and a valid SelectedRow_Number. Every value is read by column
    ''' index, so the column order of DG_Main must stay fixed or prices, IDs and quantities will be
    ''' read from the wrong cells.
    ''' </summary>
    Public Sub Order_Main_Grid()
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection Is Mandatory")
            Exit Sub
        End If
        ' An empty quantity box counts as one unit, so CDbl below never sees an empty string.
        If T_Item_Qty.Text = "" Then
            T_Item_Qty.Text = "1"
        End If
        ' Selecting the text lets the next typed quantity replace the old one rather than append
        ' to it.
        T_Item_Qty.SelectAll()
        ' Column 13 holds the available quantity. For example, typing 3 when it holds 2 blocks the
        ' sale, unless the setting reads exactly "True". A non-numeric quantity makes CDbl throw
        ' here, before any database work starts.
        If CDbl(T_Item_Qty.Text) > CDbl(DG_Main.Item(13, SelectedRow_Number).Value.ToString) And System.Configuration.ConfigurationManager.AppSettings.Get("Allow Zero Stock Sales QTY") <> "True" Then
            'this is to prevent the order in case the item didn't have enough qty , except if admin gave the red light 
            Cls_Other_Functions.LocalizedMsgBox("There Is Not enough Qty in the stock")
            Exit Sub
        End If
        ' D_ID is the Stock row ID and drives the later stock update, the re-read and the trace
        ' row.
        D_ID = DG_Main.Item(2, SelectedRow_Number).Value.ToString
        Description = DG_Main.Item(6, SelectedRow_Number).Value.ToString
        Category = DG_Main.Item(7, SelectedRow_Number).Value.ToString
        CT_ID = DG_Main.Item(25, SelectedRow_Number).Value.ToString
        UOM = DG_Main.Item(26, SelectedRow_Number).Value.ToString 'This is for the UOM 
        Dim Currency As String
        ' Column 28 decides which of the two order IDs this line belongs to and which currency
        ' setting goes with it.
        If DG_Main.Item(28, SelectedRow_Number).Value.ToString = "Primary DB" Then
            O_ID = O_ID_1
            Currency = System.Configuration.ConfigurationManager.AppSettings.Get("Currency")
        Else
            O_ID = O_ID_2
            Currency = System.Configuration.ConfigurationManager.AppSettings.Get("Secondary Currency")
        End If

        ' Price adds the main column 14, column 15 converted by LBP_RATE_SELL and column 16
        ' multiplied by EURO_RATE_SELL. For example, with 14=2, 15=3, 16=0 and a rate of 100,
        ' Multiply gives 302 while the Divide branch gives 2.03. The EURO term is multiplied in
        ' both branches.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            Price = CStr(Convert.ToDouble(DG_Main.Item(14, SelectedRow_Number).Value.ToString) _
                              + Convert.ToDouble(DG_Main.Item(15, SelectedRow_Number).Value.ToString) * Frm_Main.LBP_RATE_SELL _
                              + Convert.ToDouble(DG_Main.Item(16, SelectedRow_Number).Value.ToString) * Frm_Main.EURO_RATE_SELL)
            ' The line total is not discounted yet; the discount is applied further down, in one
            ' of two ways.
            Total_Price = CStr(CDbl(Price) * CDbl(T_Item_Qty.Text))
            ' Cost is built the same way, except that column 20 is added on top of columns 17 to
            ' 19.
            Cost_Price = CStr(Convert.ToDouble(DG_Main.Item(20, SelectedRow_Number).Value.ToString) _
            + Convert.ToDouble(DG_Main.Item(17, SelectedRow_Number).Value.ToString) _
                              + Convert.ToDouble(DG_Main.Item(18, SelectedRow_Number).Value.ToString) * Frm_Main.LBP_RATE_SELL _
                              + Convert.ToDouble(DG_Main.Item(19, SelectedRow_Number).Value.ToString) * Frm_Main.EURO_RATE_SELL)
        Else
            ' Any other Currency Control value falls here, dividing the column 15 or 18 amount by
            ' the rate. A zero rate would make these sums infinite or invalid.
            Price = CStr(Convert.ToDouble(DG_Main.Item(14, SelectedRow_Number).Value.ToString) _
                              + Convert.ToDouble(DG_Main.Item(15, SelectedRow_Number).Value.ToString) / Frm_Main.LBP_RATE_SELL _
                              + Convert.ToDouble(DG_Main.Item(16, SelectedRow_Number).Value.ToString) * Frm_Main.EURO_RATE_SELL)
            Total_Price = CStr(CDbl(Price) * CDbl(T_Item_Qty.Text))
            Cost_Price = CStr(Convert.ToDouble(DG_Main.Item(20, SelectedRow_Number).Value.ToString) _
           + Convert.ToDouble(DG_Main.Item(17, SelectedRow_Number).Value.ToString) _
                             + Convert.ToDouble(DG_Main.Item(18, SelectedRow_Number).Value.ToString) / Frm_Main.LBP_RATE_SELL _
                             + Convert.ToDouble(DG_Main.Item(19, SelectedRow_Number).Value.ToString) * Frm_Main.EURO_RATE_SELL)
        End If
        Try
            ' Any open connection is closed first so the new transaction starts on a fresh
            ' connection. Transaction_Failed stays "0" unless the outer Catch sets it to "1", and
            ' it is checked after Finally.
            If con.State = ConnectionState.Open Then con.Close()
            transaction = Nothing
            con.Open()
            transaction = con.BeginTransaction()
            Transaction_Failed = "0"
            Try
                ' The category's VAT rate goes on the order line. If the query fails or finds no
                ' row, Rows(0) throws and the Catch stores "0".
                sql = "Select VAT from Setup_Category where ID=@CT_ID "
                cmd = New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@CT_ID", CT_ID)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable()
                cmd.Transaction = transaction
                ' The adapter's command runs once here and again in Fill; only the run inside Fill
                ' fills dt.
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                VAT_Percentage = dt.Rows(0)(0).ToString


            Catch
                VAT_Percentage = "0"
            End Try

            '--------------------The section bellow is to the activation of the stock fidelity discount
            If System.Configuration.ConfigurationManager.AppSettings.Get("Stock Fidelity Discount") = "True" Then
                'this is the case where item discount will be fetched from the client fidelity percentage
                Item_Discount = Client_Discount
            Else
                Item_Discount = "0"
            End If
            ' Client_Discount may be empty when no fidelity discount is set, so it becomes "0"
            ' before CDbl uses it.
            If Item_Discount = "" Then
                Item_Discount = "0"
            End If


            '----------------->Original Unit Price
            Original_Unit_Price = Price

            '-------------------- Applying Manual Discount Percentage
            'This Section is for the specific value of the discount for a specific items, IT TAKES PREFERENCE OVER CLIENT DISCOUNT VALUE
            Sale_Discount = "0"
            ' A non-zero Sale_Discount in the grid row replaces the client discount. If the column
            ' is missing or its value isn't numeric, the Catch leaves the earlier discount in
            ' place.
            Try
                Sale_Discount = DG_Main.Item("Sale_Discount", SelectedRow_Number).Value.ToString
                If CDbl(Sale_Discount) <> 0 Then Item_Discount = Sale_Discount
            Catch

            End Try

            ' In per-unit mode the discount is built into Price and stored as 0. For example,
            ' price 10, discount 10 and quantity 3 store Price 9, Total 27 and Final 27. In the
            ' other mode they store Price 10, Total 30, discount 10 and Final 27.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                Price = CStr(CDbl(Price) - (CDbl(Price) * (1 / 100) * CDbl(Item_Discount)))
                Item_Discount = "0"
                Total_Price = CStr(CDbl(Price) * CDbl(T_Item_Qty.Text))
                Final_Price = Total_Price
            Else
                Final_Price = CStr(CDbl(Total_Price) - (CDbl(Total_Price) * (1 / 100) * CDbl(Item_Discount)))
            End If
            ' Lines added here are always stored with Type 'STOCK'.
            sql = " Insert into Order_Buffer (UOM,VAT_Percentage,Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,Type) " _
            & " values (@UOM,@VAT_Percentage,@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Counter,'STOCK')"
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@UOM", UOM)
            cmd.Parameters.AddWithValue("@VAT_Percentage", VAT_Percentage)
            cmd.Parameters.AddWithValue("@Warehouse", CB_Warehouse.Text)
            ' Joining with "" turns a Nothing O_ID into an empty string, so the parameter always
            ' has a value; the same holds for O_Date and Counter.
            cmd.Parameters.AddWithValue("@O_ID", "" & O_ID)
            cmd.Parameters.AddWithValue("@O_Date", "" & Entry_date)
            cmd.Parameters.AddWithValue("@Item_ID", D_ID)
            cmd.Parameters.AddWithValue("@Description", Description)
            cmd.Parameters.AddWithValue("@Original_Unit_Price", Original_Unit_Price)
            cmd.Parameters.AddWithValue("@Price", Price)
            cmd.Parameters.AddWithValue("@Cost_Price", Cost_Price)
            cmd.Parameters.AddWithValue("@Qty", T_Item_Qty.Text)
            cmd.Parameters.AddWithValue("@Total_Price", Total_Price)
            cmd.Parameters.AddWithValue("@Item_Discount", Item_Discount)
            cmd.Parameters.AddWithValue("@Final_Price", Final_Price)
            cmd.Parameters.AddWithValue("@Category", Category)
            cmd.Parameters.AddWithValue("@Counter", "" & Counter)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            'Section Update the QTY in the database Stock
            Dim Current_Qty As String
            ' The entered quantity is taken off the stored quantity, so a sale made meanwhile at
            ' another station is kept. For example, 5 in stock and 2 sold leaves 3. When zero-stock
            ' sales are allowed, the result can be negative.
            Current_Qty = T_Item_Qty.Text
            sql = " Update Stock set qty= qty - @Qty where ID = @ID"
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Qty", Current_Qty)
            cmd.Parameters.AddWithValue("@ID", D_ID)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()


            ' The stock row is read again inside the transaction so the trace row uses the stored
            ' barcode, category and warehouse. If the ID has no row, Rows(0) throws and everything
            ' so far is rolled back.
            sql = "Select Barcode,Description,Category " & vbCrLf _
                & ",Warehouse,Expiry_Flag,Expiry_Date" & vbCrLf _
                & ",Sale_Discount" & vbCrLf _
                & "from Stock where id =@ID"
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", D_ID)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt1 As New DataTable()
            cmd.Transaction = transaction
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt1)
            Dim Barcode_Custom As String = dt1.Rows(0).ItemArray(0).ToString
            Dim Description_Custom As String = dt1.Rows(0).ItemArray(1).ToString
            Dim Category_Custom As String = dt1.Rows(0).ItemArray(2).ToString
            Dim Warehouse As String = dt1.Rows(0).Item("Warehouse").ToString
            Dim Expiry_Flag As String = dt1.Rows(0).Item("Expiry_Flag").ToString.Trim
            Dim Expiry_Date As String = dt1.Rows(0).Item("Expiry_Date").ToString
            Qty = T_Item_Qty.Text

            ' Expiry stock is touched only for items whose trimmed flag is "1". The sold quantity
            ' is passed with the "Deduct" and "Sales Order" arguments.
            If Expiry_Flag = "1" Then
                Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode_Custom, Qty, Expiry_Date, Warehouse, "Deduct", "Sales Order")
            End If

            ' The trace row records the sale as a movement with Source 'Sales' and the current
            ' client name.
            sql = "Insert into Stock_Trace(Sale_Discount,Warehouse,Barcode,Description," & vbCrLf _
                   & "Category,QTY,Entry_Date,Last_Modified,Last_Modified_by," & vbCrLf _
                       & "Source,Client) VALUES  (@Sale_Discount,@Warehouse,@Barcode," & vbCrLf _
                         & "@Description,@Category," & vbCrLf _
                         & "@Qty,@Entry_Date,@Last_Modified," & vbCrLf _
                         & "@Last_Modified_by ,'Sales'," & vbCrLf _
                         & "@Client)"
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Sale_Discount", dt1.Rows(0).Item("Sale_Discount").ToString)
            cmd.Parameters.AddWithValue("@Warehouse", Warehouse)
            cmd.Parameters.AddWithValue("@Barcode", Barcode_Custom)
            cmd.Parameters.AddWithValue("@Description", Description_Custom)
            cmd.Parameters.AddWithValue("@Category", Category_Custom)
            ' The quantity is negated by prefixing a minus sign, so 2 is stored as "-2".
            cmd.Parameters.AddWithValue("@Qty", "-" & Qty)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified_by", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Client", T_Client_Name.Text)
            cmd.Transaction = transaction
            cmd.ExecuteNonQuery()

            ' When multiple selection is on ("1"), the quantity and the item grid are kept so more
            ' items can be picked; otherwise both are reset.
            If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then
                T_Item_Qty.Clear()
            End If
            T_Barcode.Clear()
            T_Description.Clear()
            T_Barcode.Focus()

            If Frm_Main.Multiple_Select_Inventory.Trim <> "1" Then
                ' Filtering on ID '0' keeps the grid's column layout while showing only rows with
                ' that ID. The General1 to General4 aliases come from Frm_Main and are pasted into
                ' the SQL text.
                sql = " Select "
                If System.Configuration.ConfigurationManager.AppSettings.Get("Images Location") = "DB" Then
                    sql += " Image_DB,"
                End If

                sql += " ID,Entry_Date,Barcode,Description,Category ," _
                    & "General1 as  '" & Frm_Main.General1 & "'," _
                    & "General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "'," _
                    & "General4 as  '" & Frm_Main.General4 & "',QTY,Selling_Price_USd, " _
                    & "Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,Cost_Price_LBP," & vbCrLf _
                    & "Cost_Price_EUR " & vbCrLf _
                    & "From stock where ID ='0'"
                cmd = New SqlClient.SqlCommand(sql, con)
                adp = New SqlClient.SqlDataAdapter(cmd)
                Dim dt As New DataTable()
                cmd.Transaction = transaction
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                DG_Main.DataSource = dt

            End If

            ' The commit comes only after the buffer insert, stock deduction, expiry update and
            ' trace insert. Any exception before this point rolls all of them back together.
            transaction.Commit()

        Catch ex As Exception
            ' The connection is closed here and again in Finally; the Finally check on State keeps
            ' the second close harmless.
            If transaction IsNot Nothing Then transaction.Rollback()
            If con.State = ConnectionState.Open Then con.Close()
            Transaction_Failed = "1"
            Cls_Other_Functions.LocalizedMsgBox("Operation Failed.")
        Finally
            If con.State = ConnectionState.Open Then con.Close()
        End Try
        ' After a commit the buffer grid is reloaded and the submit handler runs with empty
        ' arguments, so every item added here is submitted at once.
        If Transaction_Failed = "0" Then
            Load_Order_Buffer()
            B_Submit_Order_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub T_Barcode_KeyDown(sender As Object, e As KeyEventArgs) Handles T_Barcode.KeyDown

    End Sub

    ''' <summary>
    ''' Opens the client editor in update mode for the current client; nothing happens when no
    ''' client is chosen.
    ''' </summary>
    Private Sub T_Client_Name_DoubleClick(sender As Object, e As EventArgs) Handles T_Client_Name.DoubleClick
        If C_ID <> "" Then

            sql = " select ID ,Name ,mobile,email,address," & vbCrLf _
                & "Remarks,Fidelity_Discount,code,Groups,Mobile2,Club_Member,Room ,Nationality,MOF,Bday_Flag," & vbCrLf _
                & "Bday_Date from Clients where ID = @ID "
            cmd = New SqlClient.SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", C_ID)
            adp = New SqlClient.SqlDataAdapter(cmd)
            Dim dt As New DataTable()
            ' The connection is opened and closed around this read alone, without a transaction.
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt)
            con.Close()
            DG_Temp.DataSource = dt
            Frm_Accounts_Client_New.B_Save.Enabled = False
            Frm_Accounts_Client_New.B_Update.Enabled = True
            Frm_Accounts_Client_New.B_Delete.Enabled = True
            ' Column 6 is Fidelity_Discount, and "0" or empty leaves the fidelity box unchecked.
            ' The discount label and box are hidden in both branches.
            If DG_Temp.Item(6, 0).Value.ToString = "0" Or DG_Temp.Item(6, 0).Value.ToString = "" Then
                Frm_Accounts_Client_New.L_Discount.Visible = False
                Frm_Accounts_Client_New.T_Discount.Visible = False
                Frm_Accounts_Client_New.CB_Fidelity.Checked = False
            Else
                Frm_Accounts_Client_New.L_Discount.Visible = False
                Frm_Accounts_Client_New.T_Discount.Visible = False
                Frm_Accounts_Client_New.CB_Fidelity.Checked = True

            End If
            ' Any error from here on is swallowed, so the editor is not shown if a step before
            ' Show fails.
            Try
                Frm_Accounts_Client_New.Text = "Accounts -> Client -> Update"
                Frm_Accounts_Client_New.L_Client_ID.Visible = True

                Frm_Accounts_Client_New.Receiver = "Sales New"
                Frm_Accounts_Client_New.T_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                Frm_Accounts_Client_New.T_Name.Text = DG_Temp.Item(1, 0).Value.ToString
                Frm_Accounts_Client_New.T_Mobile.Text = DG_Temp.Item(2, 0).Value.ToString
                Frm_Accounts_Client_New.T_EMAIL.Text = DG_Temp.Item(3, 0).Value.ToString
                Frm_Accounts_Client_New.T_Address.Text = DG_Temp.Item(4, 0).Value.ToString
                Frm_Accounts_Client_New.T_Remarks.Text = DG_Temp.Item(5, 0).Value.ToString
                Frm_Accounts_Client_New.T_Discount.Text = DG_Temp.Item(6, 0).Value.ToString
                Frm_Accounts_Client_New.T_Code.Text = DG_Temp.Item(7, 0).Value.ToString
                Frm_Accounts_Client_New.CB_Group.Text = DG_Temp.Item(8, 0).Value.ToString
                Frm_Accounts_Client_New.T_Mobile_2.Text = DG_Temp.Item(9, 0).Value.ToString
                If DG_Temp.Item(10, 0).Value.ToString.Trim = "1" Then
                    Frm_Accounts_Client_New.CB_Club.Checked = True
                Else
                    Frm_Accounts_Client_New.CB_Club.Checked = False
                End If
                Frm_Accounts_Client_New.T_Room.Text = DG_Temp.Item(11, 0).Value.ToString
                Frm_Accounts_Client_New.CB_Nationality.Text = DG_Temp.Item(12, 0).Value.ToString
                Frm_Accounts_Client_New.T_MOF.Text = DG_Temp.Item(13, 0).Value.ToString
                If DG_Temp.Item(14, 0).Value.ToString.Trim = "1" Then
                    Frm_Accounts_Client_New.CB_Birthday.Checked = True
                Else
                    Frm_Accounts_Client_New.CB_Birthday.Checked = False
                End If
                Frm_Accounts_Client_New.DTP_DOB.Text = DG_Temp.Item(15, 0).Value.ToString
                ' Invoke runs the delegate synchronously on the form's thread, so sql is set
                ' before the command below is built.
                Me.Invoke(New FunctionCall(Sub()
                                               sql = "select ThumbImp from Clients where id =@ID ;"
                                           End Sub))
                cmd = New SqlClient.SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@ID", DG_Temp.Item(0, 0).Value.ToString)
                con.Open()
                Dim rdr As SqlClient.SqlDataReader
                rdr = cmd.ExecuteReader
                ' A non-null ThumbImp stream is turned into a DPFP.Template and handed to the
                ' editor. A null value leaves the editor's Template unchanged.
                If rdr.HasRows Then
                    While rdr.Read
                        If Not rdr.IsDBNull(0) Then
                            Dim template As New DPFP.Template(rdr.GetStream(0))
                            If template IsNot Nothing Then
                                Frm_Accounts_Client_New.Template = template
                            End If

                        End If
                    End While
                End If
                con.Close()

                Frm_Accounts_Client_New.Show()
            Catch
            End Try

        End If
    End Sub

    ''' <summary>
    ''' Editing needs allow_update = "1". The selected line's values go into this form's fields and
    ''' into Frm_Operation_Discount, all read by column index, including column 12 for the barcode.
    ''' </summary>
    Private Sub DG_Details_DoubleClick(sender As Object, e As EventArgs) Handles DG_Details.DoubleClick
        If Not DG_Details.SelectedRows.Item(0).Index = DG_Details.RowCount And allow_update = "1" Then
            'the condition above indicate that we selected the last row which is the total
            'so we do avoid any action and if update option is not enabled 
            Try
                P_Discount.Visible = True
                Description = DG_Details.Item(1, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Price = DG_Details.Item(2, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Qty = DG_Details.Item(3, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Total_Price = DG_Details.Item(4, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Item_Discount = DG_Details.Item(5, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Final_Price = DG_Details.Item(6, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                T_Item_Discount.Text = Item_Discount
                T_New_Price.Text = Final_Price
                Category = DG_Details.Item(7, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Sales_Charge_Details_ID = DG_Details.Item(8, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                TYPE = DG_Details.Item(9, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Stock_Id = DG_Details.Item(10, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                ' Columns 8 to 10 carry IDs and the line type, which are needed above but hidden
                ' from view afterwards.
                DG_Details.Columns(8).Visible = False
                DG_Details.Columns(9).Visible = False
                DG_Details.Columns(10).Visible = False
                Frm_Operation_Discount.T_Description.Text = DG_Details.Item(1, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Frm_Operation_Discount.T_Barcode.Text = DG_Details.Item(12, DG_Details.SelectedRows.Item(0).Index).Value.ToString
                Frm_Operation_Discount.T_Unit_Price.Text = Price
                Frm_Operation_Discount.T_Qty.Text = Qty
                Frm_Operation_Discount.T_Item_Discount.Text = Item_Discount
                Frm_Operation_Discount.T_Price_Main.Text = Total_Price
                Frm_Operation_Discount.T_New_Price_Main.Text = Final_Price
                Frm_Operation_Discount.Sales_Charge_Details_ID = Sales_Charge_Details_ID
                Frm_Operation_Discount.Total_Price = Total_Price
                Frm_Operation_Discount.Stock_ID = Stock_Id
                Frm_Operation_Discount.Type = TYPE
                ' In Divide mode the equivalent is the total times the rate; otherwise it is the
                ' total divided by the rate, rounded to 2 places. For example, a total of 300 at a
                ' rate of 100 shows 30000 in Divide mode and 3 in the other mode. The currency
                ' labels swap to match.
                If System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                    Frm_Operation_Discount.T_Price_Main.Text = Total_Price
                    Frm_Operation_Discount.L_Price_Before_Discount_Main.Text = "Price Before Discount " + Frm_Main.Main_Currency_Label
                    Frm_Operation_Discount.T_Price_Equivalent.Text = CDbl(Total_Price) * Frm_Main.LBP_RATE_SELL
                    Frm_Operation_Discount.L_Price_Before_Discount_Equivalent.Text = "Price Before Discount " + Frm_Main.Secondary_Currency_Label
                    ' T_New_Price was filled from Final_Price just above, so the equivalent shows
                    ' the discounted line total.
                    Frm_Operation_Discount.T_New_Price_Equivalent.Text = CDbl(T_New_Price.Text) * Frm_Main.LBP_RATE_SELL
                    Frm_Operation_Discount.L_New_Price_Main.Text = "New Price " + Frm_Main.Main_Currency_Label
                    Frm_Operation_Discount.L_New_Price_Equivalent.Text = "Equiv Price " + Frm_Main.Secondary_Currency_Label
                Else
                    Frm_Operation_Discount.L_Price_Before_Discount_Main.Text = "Price Before Discount " + Frm_Main.Secondary_Currency_Label
                    Frm_Operation_Discount.T_Price_Equivalent.Text = Math.Round(CDbl(Total_Price) / Frm_Main.LBP_RATE_SELL, 2)
                    Frm_Operation_Discount.L_Price_Before_Discount_Equivalent.Text = "Price Before Discount " + Frm_Main.Main_Currency_Label
                    Frm_Operation_Discount.T_New_Price_Equivalent.Text = Math.Round(CDbl(T_New_Price.Text) / Frm_Main.LBP_RATE_SELL, 2)
                    Frm_Operation_Discount.L_New_Price_Main.Text = "New Price " + Frm_Main.Secondary_Currency_Label
                    Frm_Operation_Discount.L_New_Price_Equivalent.Text = "Equiv Price " + Frm_Main.Main_Currency_Label
                End If
                Frm_Operation_Discount.Show()
            Catch

            End Try


        End If
    End Sub
    ''' <summary>
    ''' Opens the port named by the COM_PORT setting and only then applies the line settings. The
    ''' open state and RTS flag are captured before those settings, and any failure, such as a
    ''' missing or busy port, just shows the not-connected label.
    ''' </summary>
    Public Sub Check_Scale_Connectivity()
        Try
            comPort1 = My.Computer.Ports.OpenSerialPort(System.Configuration.ConfigurationSettings.AppSettings.Get("COM_PORT"))
            blOpen_C1 = comPort1.IsOpen
            blRtsEnabled_C1 = comPort1.RtsEnable
            ' Reads wait up to 90 seconds, since the timeout is in milliseconds.
            comPort1.ReadTimeout = 90000
            comPort1.BaudRate = 9600
            comPort1.DataBits = 8
            comPort1.Parity = Parity.None
            comPort1.StopBits = StopBits.One
            comPort1.Handshake = Handshake.RequestToSend
            L_Connection.Text = "Scale Connected".ToUpper
            L_Connection.Visible = True
        Catch
            L_Connection.Text = "Scale Not-Connected".ToUpper
            L_Connection.Visible = True
        End Try
    End Sub
    ''' <summary>
    ''' Errors from each poll are ignored, so one failed read does not stop later ticks.
    ''' </summary>
    Private Sub Timer_Scale_Tick(sender As Object, e As EventArgs) Handles Timer_Scale.Tick
        'This timer is for the feedback of the scale
        Try
            Load_Balance_Connection()
        Catch

        End Try
    End Sub
End Class
