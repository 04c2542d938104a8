' Adds lines to the current quotation's order buffer in two ways. Typed custom lines go in through
' B_Add, and stock lines picked in DG_Main go through DG_Main_CellContentClick into
' Quotation_Main_Grid, which prices them, applies discounts and submits the order. All methods
' share the form-level con, cmd, adp and sql fields, so every query must build its own cmd, add
' parameters through Add_Sql_Parameter, then open and close con. A stock row tagged as coming from
' the secondary database switches con to that connection string, resolves the client and quotation
' header there, inserts the line, and then switches con back to the primary string. The remaining
' handlers resolve room and therapist IDs, filter keystrokes, toggle stock panels and open the
' client editor with the stored fingerprint template.
Imports System.Data.SqlClient
Imports DPFP

Partial Public Class Frm_Operations_Quotation_Order
    Inherits Form

    ''' <summary>
    ''' Adds the parameter to whichever cmd was built last, so it must be called after each New
    ''' SqlCommand. A Nothing value is stored as an empty string, and numeric arguments arrive
    ''' already converted to text.
    ''' </summary>
    Private Sub Add_Sql_Parameter(ByVal Name As String, ByVal Value As String)
        cmd.Parameters.AddWithValue(Name, If(Value, ""))
    End Sub

    ''' <summary>
    ''' Checks run in order and the first failure shows a message and inserts nothing. Only when all
    ''' pass does a customized line go into Order_Buffer, plus a license row when License_Flag is
    ''' "1".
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
            ' An empty quantity counts as one unit, and the box is rewritten so the inserted Qty
            ' matches the total.
            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If

            Price = T_Customized_Price.Text
            Description = CB_Customized_Description.Text
            ' Total_Price is the price times the quantity, for example 12.5 × 3 = 37.5. With no
            ' discount on custom lines, the same value is sent as Final_Price.
            Total_Price = Price * T_Item_Qty.Text

            ' Custom lines use the fixed Item_ID '999999', a zero discount and zero room and
            ' therapist IDs. Price fills both Original_Unit_Price and Price.
            sql = " Insert into Order_Buffer (Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,cost_price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,TYPE,Room_ID,Therapist_ID)  values (@Warehouse,@O_ID,@O_Date,'999999',@Description,@Price,@Price,@Cost_Price,@Qty,@Total_Price,'0',@Total_Price,@Category,@Counter,'CUTOMIZED SERVICE','0','0')"
            cmd = New SqlCommand(sql, con)
            Add_Sql_Parameter("@Warehouse", CB_Warehouse.Text)
            Add_Sql_Parameter("@O_ID", O_ID)
            Add_Sql_Parameter("@O_Date", Entry_date)
            Add_Sql_Parameter("@Description", Description)
            Add_Sql_Parameter("@Price", Price)
            Add_Sql_Parameter("@Cost_Price", T_Customized_Cost_Price.Text)
            Add_Sql_Parameter("@Qty", T_Item_Qty.Text)
            Add_Sql_Parameter("@Total_Price", Total_Price)
            Add_Sql_Parameter("@Category", Category)
            Add_Sql_Parameter("@Counter", Counter)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Records the license with the selling price as Amount, the current time as entry date
            ' and the chosen License_Date as expiry.
            If License_Flag = "1" Then
                sql = "Insert into license_Details (Warehouse,C_ID,Description,Amount,Entry_date,Expiry_Date,Process_Flag,Delete_Flag) values( @Warehouse,@C_ID,@Description,@Amount,@Entry_date,@Expiry_Date,'0','0')"
                cmd = New SqlCommand(sql, con)
                Add_Sql_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Sql_Parameter("@C_ID", C_ID)
                Add_Sql_Parameter("@Description", CB_Customized_Description.Text)
                Add_Sql_Parameter("@Amount", T_Customized_Price.Text)
                Add_Sql_Parameter("@Entry_date", CStr(Now))
                Add_Sql_Parameter("@Expiry_Date", CStr(License_Date))
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
            End If

            Order_Buffer_Flag = 0
            Load_Order_Buffer()
            ' Resets the license state so the next custom line does not inherit the renewal date
            ' or flag.
            License_Date = Today
            License_Flag = 0


            T_Item_Qty.Clear()
            CB_Customized_Description.Text = ""
            T_Customized_Cost_Price.Clear()
            T_Customized_Price.Clear()
            CB_Set_Price.Checked = False
            P_Customized.Visible = False
        End If
    End Sub

    Private Sub T_Customized_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Customized_Price.KeyPress
        ' Accepts digits, backspace (8) and minus (45) and swallows every other key, a decimal
        ' separator included.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Then


            ' A minus sign passes only while the box is empty, so it can appear only as the first
            ' character.
            If Asc(e.KeyChar) = 45 Then
                If T_Customized_Price.Text = "" Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = False

            End If

        Else
            e.Handled = True
        End If
    End Sub

    Private Sub CB_Room_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Room.SelectedIndexChanged
        ' Resolves the selected room name to its ID among rows not flagged deleted. The ID is read
        ' back through DG_Temp.
        sql = " select ID  FROM Setup_Rooms where delete_flag ='0' and Room =@Room  "
        cmd = New SqlCommand(sql, con)
        Add_Sql_Parameter("@Room", CB_Room.Text)
        adp = New SqlDataAdapter(cmd)
        Dim Dt3 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt3)
        con.Close()
        DG_Temp.DataSource = Dt3
        ' Takes the ID from the first returned row. Room_ID is not changed anywhere else in this
        ' file.
        Room_ID = DG_Temp.Item(0, 0).Value.ToString
    End Sub

    Private Sub CB_Therapist_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Therapist.SelectedIndexChanged
        sql = " select ID  FROM Setup_Therapists where delete_flag ='0' and Therapist =@Therapist  "
        cmd = New SqlCommand(sql, con)
        Add_Sql_Parameter("@Therapist", CB_Therapist.Text)
        adp = New SqlDataAdapter(cmd)
        Dim Dt5 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt5)
        con.Close()
        DG_Temp.DataSource = Dt5
        Therapist_Id = DG_Temp.Item(0, 0).Value.ToString
    End Sub

    Private Sub T_Description_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Description.KeyPress
        ' Character 39 is the single quote, which is dropped from the search text.
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If

        ' Enter runs the search directly, with no sender or event arguments.
        If Asc(e.KeyChar) = 13 Then B_Search_Click(Nothing, Nothing)
    End Sub

    Private Sub CB_Stock_Item_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Stock_Item.CheckedChanged
        If CB_Stock_Item.Checked Then
            P_Stock_Filter.Visible = True
            P_Stock_Grid.Visible = True

            P_Therapist_Room.Visible = False
            DG_Menu.Visible = False
            T_Barcode.Focus()
        Else
            P_Stock_Filter.Visible = False
            P_Stock_Grid.Visible = False

            ' The therapist and room panel comes back only when the Appointment setting is exactly
            ' "True".
            If Configuration.ConfigurationManager.AppSettings.Get("Appointment") = "True" Then
                P_Therapist_Room.Visible = True
            Else
                P_Therapist_Room.Visible = False
            End If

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

    Private Sub DG_Main_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DG_Main.CellContentClick
        ' Acts only when the selected row index differs from the grid's row count.
        If DG_Main.SelectedRows(0).Index <> DG_Main.RowCount Then
            ' A box or pack unit whose pack quantity is not "1" needs a per-piece or per-box
            ' decision first. The decision form opens with the unit, pack size and ordered
            ' quantity, and no line is added here.
            If (DG_Main(26, DG_Main.SelectedRows(0).Index).Value.ToString.Trim = "box" Or DG_Main(26, DG_Main.SelectedRows(0).Index).Value.ToString.Trim = "pack") And DG_Main(27, DG_Main.SelectedRows(0).Index).Value.ToString.Trim <> "1" Then
                Frm_Operations_PC_BOX_Decision.T_UOM.Text = DG_Main(26, DG_Main.SelectedRows(0).Index).Value.ToString.Trim
                Frm_Operations_PC_BOX_Decision.T_QTY_PACK.Text = DG_Main(27, DG_Main.SelectedRows(0).Index).Value.ToString.Trim
                Frm_Operations_PC_BOX_Decision.T_QTY_Ordered.Text = T_Item_Qty.Text
                Frm_Operations_PC_BOX_Decision.Show()
            Else

                ' Column 28 tells which database the stock row came from, and with it which order
                ' number and connection the line uses.
                If DG_Main(28, DG_Main.SelectedRows(0).Index).Value.ToString.Trim = "Primary DB" Then
                    con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get("Connectionstring")
                    O_ID = O_ID_1

                Else

                    ' Every query from here until Quotation_Main_Grid returns runs against the
                    ' secondary database.
                    con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get("Connectionstring2")


                    Try
                        sql = "Select ID from Clients where Mobile=@Mobile 
                        and Delete_Flag='0' "
                        cmd = New SqlCommand(sql, con)
                        Add_Sql_Parameter("@Mobile", Mobile)
                        adp = New SqlDataAdapter(cmd)
                        Dim Dt3 As New DataTable
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(Dt3)
                        con.Close()

                        ' The client is matched by mobile number because its ID differs between
                        ' databases. A missing row throws and lands in the Catch.
                        C_ID_2 = Dt3.Rows(0).Item(0)


                    Catch
                        ' Closes con if it is still open and restores the primary connection
                        ' string before leaving, so later queries do not hit the secondary
                        ' database.
                        Cls_Other_Functions.LocalizedMsgBox("Client doesn't exist in secondary DB")
                        Try
                            con.Close()

                        Catch

                        End Try
                        con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get("Connectionstring")
                        Exit Sub
                    End Try

                    ' Counts undeleted quotation headers in the secondary database for the entry
                    ' date. A new header is created only when there are none.
                    sql = "Select count(*) From Quotation_Main 
                     Where O_Date=@O_Date and Delete_Flag='0' "
                    cmd = New SqlCommand(sql, con)
                    Add_Sql_Parameter("@O_Date", Entry_date)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt)
                    con.Close()


                    ' When a header already exists for the date, O_ID_2 keeps its previous value,
                    ' and Quotation_Main_Grid uses that value.
                    If dt.Rows(0).Item(0) = 0 Then
                        sql = " Select max(O_ID) from Quotation_Main 
                where Operation_Day =@Operation_Day 
                and Operation_Day_Order_Id=@Operation_Day_Order_ID 
                    and Shift_ID=@Shift_ID "

                        cmd = New SqlCommand(sql, con)
                        Add_Sql_Parameter("@Operation_Day", Operation_Day)
                        Add_Sql_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
                        Add_Sql_Parameter("@Shift_ID", Shift_ID)
                        adp = New SqlDataAdapter(cmd)
                        Dim Dt1 As New DataTable
                        con.Open()
                        adp.SelectCommand.ExecuteNonQuery()
                        adp.Fill(Dt1)
                        con.Close()
                        DG_Temp.DataSource = Dt1


                        Try
                            O_ID_2 = DG_Temp.Item(0, 0).Value.ToString

                            ' MAX over no rows returns NULL, which reads back as "", so numbering
                            ' starts at 1. Otherwise the maximum plus one is used, for example 41
                            ' becomes 42. Any conversion failure also falls back to 1.
                            If O_ID_2 = "" Or O_ID_2 = "0" Then
                                O_ID_2 = "1"
                            Else
                                O_ID_2 = CInt(O_ID_2) + 1
                            End If

                        Catch
                            O_ID_2 = "1"
                        End Try
                        O_ID = O_ID_2

                        ' Creates an empty header with zero totals and zero status and payment
                        ' flags, tied to the secondary client ID and the current operation day,
                        ' day-order ID and shift.
                        sql = " Insert into Quotation_Main (C_ID,Tenant,Col_Id,A_ID,O_Id,
                            O_Date,
                O_Status,Subtotal,Discount,Total,Operation_Day,Operation_Day_Order_ID,
                Shift_ID,I_ID,Payment_Flag,Delete_Flag,Counter) values (@C_ID, @Tenant,'0',
                              '0',@O_ID,@O_Date,
                              '0','0','0','0',@Operation_Day,
                              @Operation_Day_Order_ID,@Shift_ID,
                              '0','0','0',@Counter)"

                        cmd = New SqlCommand(sql, con)
                        Add_Sql_Parameter("@C_ID", C_ID_2)
                        Add_Sql_Parameter("@Tenant", Frm_Main.Tenant)
                        Add_Sql_Parameter("@O_ID", O_ID)
                        Add_Sql_Parameter("@O_Date", Entry_date)
                        Add_Sql_Parameter("@Operation_Day", Operation_Day)
                        Add_Sql_Parameter("@Operation_Day_Order_ID", Operation_Day_Order_ID)
                        Add_Sql_Parameter("@Shift_ID", Shift_ID)
                        Add_Sql_Parameter("@Counter", Counter)
                        con.Open()
                        cmd.ExecuteNonQuery()


                        con.Close()

                    End If


                End If

                ' Runs while con may still point at the secondary database, so the line is
                ' inserted there. The primary string is restored only after it returns.
                Quotation_Main_Grid()
                con.ConnectionString = Configuration.ConfigurationManager.AppSettings.Get("Connectionstring")


            End If
        End If
    End Sub

    Sub Quotation_Main_Grid()

        ' Repeats the client check because this method can be reached without B_Add's validation.
        If C_ID = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Client Selection Is Mandatory")
        Else

            If T_Item_Qty.Text = "" Then
                T_Item_Qty.Text = "1"
            End If
            ' The requested quantity is compared with column 13 as numbers. For example, 5 against
            ' 3 in stock is refused and nothing is inserted.
            If CDbl(T_Item_Qty.Text) > CDbl(DG_Main(13, DG_Main.SelectedRows(0).Index).Value.ToString) Then
                Cls_Other_Functions.LocalizedMsgBox("There Is Not enough Qty in the stock")

            Else
                D_ID = DG_Main(2, DG_Main.SelectedRows(0).Index).Value.ToString
                Description = DG_Main(6, DG_Main.SelectedRows(0).Index).Value.ToString
                Category = DG_Main(7, DG_Main.SelectedRows(0).Index).Value.ToString
                CT_ID = DG_Main(25, DG_Main.SelectedRows(0).Index).Value.ToString
                UOM = DG_Main(26, DG_Main.SelectedRows(0).Index).Value.ToString
                Dim Currrency1 As String
                ' Picks the order number and the currency setting that match the database the row
                ' came from.
                If DG_Main(28, DG_Main.SelectedRows(0).Index).Value.ToString = "Primary DB" Then
                    O_ID = O_ID_1
                    Currrency1 = Configuration.ConfigurationManager.AppSettings.Get("Currency")
                Else
                    O_ID = O_ID_2
                    Currrency1 = Configuration.ConfigurationManager.AppSettings.Get("Secondary Currency")
                End If


                ' In LBP, price is col14 × LBP rate + col15 + col16 × Euro rate. For example, 2 ×
                ' 1500 + 1000 + 1 × 1600 = 5600. If the setting is neither LBP nor USD, Price,
                ' Total_Price and Cost_Price keep their earlier values.
                If Currrency1 = "LBP" Then
                    Price = (DG_Main(14, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.LBP_RATE_SELL + DG_Main(15, DG_Main.SelectedRows(0).Index).Value.ToString + DG_Main(16, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)
                    Total_Price = Price * T_Item_Qty.Text
                    Cost_Price = (DG_Main(20, DG_Main.SelectedRows(0).Index).Value.ToString + DG_Main(17, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.LBP_RATE_SELL + DG_Main(18, DG_Main.SelectedRows(0).Index).Value.ToString + DG_Main(19, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)

                ElseIf Currrency1 = "USD" Then

                    ' In USD, col15 is divided by the LBP rate instead. For example, 10 + 15000 /
                    ' 1500 + 0 = 20. The string cells are converted to numbers because each is
                    ' combined with a numeric operand.
                    Price = (DG_Main(14, DG_Main.SelectedRows(0).Index).Value.ToString + DG_Main(15, DG_Main.SelectedRows(0).Index).Value.ToString / Frm_Main.LBP_RATE_SELL + DG_Main(16, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)
                    Total_Price = Price * T_Item_Qty.Text
                    Cost_Price = (CDbl(DG_Main(20, DG_Main.SelectedRows(0).Index).Value.ToString) + DG_Main(17, DG_Main.SelectedRows(0).Index).Value.ToString + DG_Main(18, DG_Main.SelectedRows(0).Index).Value.ToString / Frm_Main.LBP_RATE_SELL + DG_Main(19, DG_Main.SelectedRows(0).Index).Value.ToString * Frm_Main.EURO_RATE_SELL)

                End If

                Try
                    ' Reads the VAT percentage from the item's category. A missing row or any
                    ' query error leaves VAT at "0".
                    sql = "Select VAT from Setup_Category where ID=@ID "
                    cmd = New SqlCommand(sql, con)
                    Add_Sql_Parameter("@ID", CT_ID)
                    adp = New SqlDataAdapter(cmd)
                    Dim Dt9 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(Dt9)
                    con.Close()

                    VAT_Percentage = Dt9.Rows(0).Item(0).ToString

                Catch
                    VAT_Percentage = "0"
                End Try


                'Stock fidelity discount
                If Configuration.ConfigurationManager.AppSettings.Get("Stock Fidelity Discount") = "True" Then
                    ' The client's fidelity discount applies only when the Stock Fidelity Discount
                    ' setting is "True". An empty discount becomes "0" on the next line.
                    Item_Discount = Client_Discount
                Else
                    Item_Discount = "0"
                End If
                If Item_Discount = "" Then Item_Discount = "0"

                ' Keeps the undiscounted unit price before either discount mode changes Price.
                Original_Unit_Price = Price


                ' Per-unit mode folds the discount into the unit price. For example, 20 at 10%
                ' gives 18 and a total of 54 for three units. Item_Discount is then stored as 0.
                If Configuration.ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    Price = Price - Price * 0.01 * Item_Discount
                    Item_Discount = "0"

                    Total_Price = Price * T_Item_Qty.Text
                    Final_Price = Total_Price

                Else
                    ' Otherwise the discount comes off the line total. For example, 60 at 10%
                    ' gives a final 54, and the 10 is stored as Item_Discount.
                    Final_Price = Total_Price - Total_Price * 0.01 * Item_Discount
                End If

                ' Stock lines are marked 'STOCK' and carry their unit, VAT percentage and both
                ' prices.
                sql = " Insert into Order_Buffer (UOM,VAT_Percentage,Warehouse,O_ID,O_Date,Item_ID,description,Original_Unit_Price,Price,Cost_Price,qty,Total_Price,Item_Discount,Final_Price,Category,Counter,Type)  values (@UOM,@VAT_Percentage,@Warehouse,@O_ID,@O_Date,@Item_ID,@Description,@Original_Unit_Price,@Price,@Cost_Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Category,@Counter,'STOCK')"
                cmd = New SqlCommand(sql, con)
                Add_Sql_Parameter("@UOM", UOM)
                Add_Sql_Parameter("@VAT_Percentage", VAT_Percentage)
                Add_Sql_Parameter("@Warehouse", CB_Warehouse.Text)
                Add_Sql_Parameter("@O_ID", O_ID)
                Add_Sql_Parameter("@O_Date", Entry_date)
                Add_Sql_Parameter("@Item_ID", D_ID)
                Add_Sql_Parameter("@Description", Description)
                Add_Sql_Parameter("@Original_Unit_Price", Original_Unit_Price)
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
                T_Item_Qty.Clear()

                T_Barcode.Clear()
                T_Description.Clear()
                T_Barcode.Focus()

                ' Reloads the buffer so the new line shows before the stock grid is emptied.
                Load_Order_Buffer()


                ' No stock row has ID '0', so this returns only column headers and empties
                ' DG_Main. The General columns take their captions from Frm_Main.
                sql = " select ID,Entry_Date,Barcode,Description,Category ,
                General1 as  '" & Frm_Main.General1 & "',
                General2 as  '" & Frm_Main.General2 & "',General3 as  '" & Frm_Main.General3 & "',
                General4 as  '" & Frm_Main.General4 & "',QTY,Selling_Price_USd, 
                Selling_Price_LBP,Selling_Price_Eur,Cost_Price_USD,Cost_Price_LBP,
                Cost_Price_EUR 
                From stock where ID ='0'"
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim Dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Dt)
                con.Close()

                DG_Main.DataSource = Dt
                ' Each accepted stock line immediately runs the submit handler.
                B_Submit_Order_Click(Nothing, Nothing)
            End If
        End If
    End Sub

    Private Sub T_Barcode_KeyDown(sender As Object, e As KeyEventArgs) Handles T_Barcode.KeyDown

    End Sub

    Private Sub T_Client_Name_DoubleClick(sender As Object, e As EventArgs) Handles T_Client_Name.DoubleClick

        ' Nothing opens until a client has been chosen.
        If C_ID = "" Then
            Exit Sub
        Else
            ' The column order of this select drives the index-based reads below: 6 is the
            ' fidelity discount, 10 the club flag, 14 the birthday flag and 15 the birth date.
            sql = " select ID ,Name ,mobile,email,address,
                Remarks,Fidelity_Discount,code,Groups,Mobile2,Club_Member,Room ,Nationality,MOF,Bday_Flag,
                Bday_Date from Clients where ID = @ID "
            cmd = New SqlCommand(sql, con)
            Add_Sql_Parameter("@ID", C_ID)
            adp = New SqlDataAdapter(cmd)
            Dim Dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt)
            con.Close()

            DG_Temp.DataSource = Dt
            ' Puts the client form in update mode: saving is disabled, while updating and deleting
            ' are enabled.
            Frm_Accounts_Client_New.B_Save.Enabled = False
            Frm_Accounts_Client_New.B_Update.Enabled = True
            Frm_Accounts_Client_New.B_Delete.Enabled = True

            ' CB_Fidelity follows column 6 of the select. The discount controls stay hidden in
            ' both cases.
            If DG_Temp.Item(6, 0).Value.ToString = "0" Or DG_Temp.Item(6, 0).Value.ToString = "" Then

                ' The discount controls stay hidden in both branches. Only CB_Fidelity changes.
                Frm_Accounts_Client_New.L_Discount.Visible = False
                Frm_Accounts_Client_New.T_Discount.Visible = False
                Frm_Accounts_Client_New.CB_Fidelity.Checked = False
            Else

                Frm_Accounts_Client_New.L_Discount.Visible = False
                Frm_Accounts_Client_New.T_Discount.Visible = False
                Frm_Accounts_Client_New.CB_Fidelity.Checked = True

            End If

            Try

                Frm_Accounts_Client_New.Text = "Accounts -> Client -> Update"
                Frm_Accounts_Client_New.L_Client_ID.Visible = True

                ' Tells the client form it was opened from a new quotation.
                Frm_Accounts_Client_New.Receiver = "Quotation New"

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
                ' The club and birthday flags count as set only when their trimmed value is
                ' exactly "1".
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

                ' Invoke runs the delegate synchronously, so sql holds the fingerprint query
                ' before cmd is built from it on the next line.
                Invoke(New FunctionCall(Sub()
                                            sql = "select ThumbImp from Clients where id =@ID ;"
                                        End Sub))

                cmd = New SqlCommand(sql, con)
                Add_Sql_Parameter("@ID", DG_Temp.Item(0, 0).Value.ToString)
                con.Open()
                ' Every non-null ThumbImp becomes a DPFP template. If several rows come back, the
                ' last one is the one kept.
                Dim sdr As SqlDataReader = cmd.ExecuteReader()
                If (sdr.HasRows) Then
                    While sdr.Read()
                        If Not sdr.IsDBNull(0) Then
                            Dim fSignature As New DPFP.Template(sdr.GetStream(0))
                            If fSignature IsNot Nothing Then
                                Frm_Accounts_Client_New.Template = fSignature

                            End If
                        End If
                    End While
                End If
                con.Close()
                ' Any exception in the Try block is swallowed, and the form is then not shown.
                Frm_Accounts_Client_New.Show()


            Catch

            End Try


        End If
    End Sub


End Class
