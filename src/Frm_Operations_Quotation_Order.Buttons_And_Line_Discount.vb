' Event handlers for the quotation order form, covering payment buttons, item deletion, grid
' scrolling, lookups and the per-line discount panel. Each payment button fills fields on
' Frm_Operation_Close_Quotation_Order and then calls Close_Order. The discount panel keeps
' T_Item_Discount and T_New_Price in step, with each TextChanged handler recomputing the other
' box. The KeyPress handlers set the Check_Stop_Discount and Check_Trigger flags, which control
' which direction runs so the two boxes do not keep overwriting each other. Database work reuses
' the shared sql, cmd, adp and con fields, and each handler opens and closes the connection around
' its own query.
Imports System.Math
Imports System.Data.SqlClient
Imports System.Configuration
Imports POS.Cls_Other_Functions


Partial Public Class Frm_Operations_Quotation_Order
    Inherits System.Windows.Forms.Form

    Private Sub P_Stock_Filter_Paint(sender As Object, e As PaintEventArgs) Handles P_Stock_Filter.Paint

    End Sub
#Region "items Combo Boxes"
    ''' <summary>
    ''' Looks up the License of the chosen customized description with a parameterized query, and
    ''' any failure resets License_Flag to 0.
    ''' </summary>
    Private Sub CB_Customized_Description_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Customized_Description.SelectedIndexChanged
        Try
            ' An empty selection skips the query entirely.
            If CB_Customized_Description.Text <> "" Then
                sql = "Select License from Setup_Customized_Description where 
                Customized_Description=@Customized_Description
                "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Customized_Description", Me.CB_Customized_Description.Text)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
            End If
        Catch
            License_Flag = 0
        End Try
    End Sub

    ''' <summary>
    ''' Records the order as cash paid in USD, and both values are set before Close_Order runs so
    ''' they are in place when it does.
    ''' </summary>
    Private Sub Button1_Click_1(sender As Object, e As EventArgs) Handles B_Cash_USD.Click
        Frm_Operation_Close_Quotation_Order.Receiver = "CASH"
        Frm_Operation_Close_Quotation_Order.Payment_Currency = "Cash USD"
        Close_Order()
    End Sub

    ''' <summary>
    ''' Resolves the selected category name to its id among categories whose delete_Flag is '0', and
    ''' stores it in CT_ID.
    ''' </summary>
    Private Sub CB_Category_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CB_Category.SelectedIndexChanged
        Try
            sql = "Select id from Setup_Category
            Where Item_Category =@Item_Category and delete_Flag='0'
                "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Category", CB_Category.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt)
            con.Close()
            ' When no category matches, Rows(0) throws and the Catch leaves CT_ID empty, the same
            ' result as a failed query.
            CT_ID = Dt.Rows(0).ItemArray(0).ToString
        Catch
            CT_ID = ""
        End Try
    End Sub

#End Region
#Region "Buttons"

    ''' <summary>
    ''' Soft-deletes the selected detail line after the user confirms.
    ''' </summary>
    Private Sub B_Delete_Item_Click(sender As Object, e As EventArgs) Handles B_Delete_Item.Click
        ' The delete is allowed when the access right text is anything but "0", or when the "Allow
        ' Delete" setting is exactly "True"; otherwise the click does nothing and shows no
        ' message.
        If Frm_Login.T_Access_Right.Text <> "0" Or ConfigurationManager.AppSettings.Get("Allow Delete") = "True" Then
            Dim msg As String = "Are you sure you want to Delete the Selected Entry ?"
            ' vbDefaultButton2 makes No the default, so pressing Enter does not confirm the
            ' delete.
            Dim style As MsgBoxStyle = vbYesNo + vbCritical + vbDefaultButton2
            Dim title As String = "Confirm Delete !"
            Dim response As MsgBoxResult = LocalizedMsgBox(msg, style, title)
            If response = vbYes Then
                ' The row stays in the table and is only flagged, together with the time and the
                ' upper-cased user who deleted it.
                sql = " Update Quotation_Details set Delete_Flag='1',Delete_Date=@Delete_Date,Delete_User =@Delete_User where ID= @ID"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Delete_Date", CStr(Now))
                cmd.Parameters.AddWithValue("@Delete_User", Frm_Login.T_USER.Text.ToUpper)
                ' The detail ID comes from column 8 of the first selected row in DG_Details.
                cmd.Parameters.AddWithValue("@ID", Me.DG_Details.Item(8, Me.DG_Details.SelectedRows(0).Index).Value.ToString)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                ' Hides the discount panel, because the line it was editing may be gone, and then
                ' reloads the items.
                P_Discount.Visible = False
                Load_Order_Items()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Each grid scrolls up one row in its own Try, so if one grid is already at the top and
    ''' setting index -1 throws, the other grid still scrolls.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles BP_Scroll_Up.Click
        Try
            DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.FirstDisplayedScrollingRowIndex - 1
        Catch
        End Try
        Try
            DG_Main.FirstDisplayedScrollingRowIndex = DG_Main.FirstDisplayedScrollingRowIndex - 1
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Scrolling past the last row throws, and the exception is ignored for each grid separately.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles BP_Scroll_Down.Click
        Try
            DG_Menu.FirstDisplayedScrollingRowIndex = DG_Menu.FirstDisplayedScrollingRowIndex + 1
        Catch
        End Try
        Try
            DG_Main.FirstDisplayedScrollingRowIndex = DG_Main.FirstDisplayedScrollingRowIndex + 1
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A client is required, and the client name, C_ID, O_ID, Counter and Entry_date are copied
    ''' onto the gift voucher form before it is shown.
    ''' </summary>
    Private Sub B_Add_Voucher_Click(sender As Object, e As EventArgs) Handles B_Add_Voucher.Click
        If C_ID = "" Then
            LocalizedMsgBox("Client Selection is mandatory")
            Return
        End If
        Frm_Operations_Gift_Voucher_New.T_Name_From.Text = Me.T_Client_Name.Text
        Frm_Operations_Gift_Voucher_New.C_ID_From = C_ID
        Frm_Operations_Gift_Voucher_New.O_ID = O_ID
        Frm_Operations_Gift_Voucher_New.Counter = Counter
        Frm_Operations_Gift_Voucher_New.Entry_Date = Entry_date
        Frm_Operations_Gift_Voucher_New.Show()
    End Sub

    Private Sub B_Cash_Click(sender As Object, e As EventArgs) Handles B_Cash_LBP.Click
        Frm_Operation_Close_Quotation_Order.Receiver = "CASH"
        Frm_Operation_Close_Quotation_Order.Payment_Currency = "Cash LBP"
        Close_Order()
    End Sub
#End Region

    Private Sub T_Client_Name_TextChanged(sender As Object, e As EventArgs) Handles T_Client_Name.TextChanged

    End Sub


    ''' <summary>
    ''' Only digits are accepted, and only while the resulting value stays at or below 100. The key
    ''' is appended to the end of the text no matter where the caret is; for example, "10" plus "5"
    ''' gives 105 and is rejected, while "10" plus "0" gives 100 and is accepted. Backspace passes
    ''' untouched.
    ''' </summary>
    Private Sub T_Item_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Discount.KeyPress
        If e.KeyChar <> Chr(8) Then
            If Char.IsNumber(e.KeyChar) Then
                If CDbl(Me.T_Item_Discount.Text & e.KeyChar.ToString) <= 100 Then
                    e.Handled = False
                    ' Setting Check_Stop_Discount to "0" lets T_Item_Discount_TextChanged
                    ' recompute the new price from this discount.
                    Check_Stop_Discount = "0"
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub
    ''' <summary>
    ''' Accepts digits, backspace (8), minus (45) and period (46), and rejects every other key.
    ''' </summary>
    Private Sub T_New_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 45 Or Asc(e.KeyChar) = 46 Then
            ' Setting Check_Stop_Discount to "1" means the discount written back by
            ' T_New_Price_TextChanged does not recompute this price again.
            Check_Stop_Discount = "1"
            If Asc(e.KeyChar) = 46 Then
                ' After a period, a partial value such as "12." does not trigger a discount
                ' recalculation.
                Check_Trigger = "0"
            Else
                Check_Trigger = "1"
            End If

            e.Handled = False
            ' A minus sign is accepted only while T_New_Price is empty.
            If Asc(e.KeyChar) = 45 Then
                If Me.T_New_Price.Text = "" Then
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

    ''' <summary>
    ''' Turns the discount into a new price, based on the unit Price or the line Total_Price
    ''' depending on the setting; for example, a price of 200 with a discount of 15 gives 200 -
    ''' 200*0.01*15 = 170.
    ''' </summary>
    Private Sub T_Item_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Discount.TextChanged
        Try
            If Check_Stop_Discount = "0" Then
                If ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    Me.T_New_Price.Text = (Price - (((Price * 0.01) * Me.T_Item_Discount.Text)))
                Else
                    Me.T_New_Price.Text = (Total_Price - (((Total_Price * 0.01) * Me.T_Item_Discount.Text)))
                End If
            End If
        Catch
            ' An empty or non-numeric discount falls back to the undiscounted line price.
            Me.T_New_Price.Text = If(ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True", Price, Total_Price)
        End Try
    End Sub

    ''' <summary>
    ''' Turns the typed price into a discount percentage rounded to 2 places; for example, with a
    ''' total of 200 and a new price of 170, (200-170)/(0.01*200) = 15. An empty or non-numeric
    ''' price falls into the Catch and sets the discount to "0".
    ''' </summary>
    Private Sub T_New_Price_TextChanged(sender As Object, e As EventArgs) Handles T_New_Price.TextChanged
        Try
            If Check_Trigger = "1" Then
                If ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                    Me.T_Item_Discount.Text = Math.Round((Price - CDbl(T_New_Price.Text)) / (0.01 * Price), 2)
                Else
                    Me.T_Item_Discount.Text = Math.Round((Total_Price - CDbl(T_New_Price.Text)) / (0.01 * Total_Price), 2)
                End If
            End If
        Catch
            Me.T_Item_Discount.Text = "0"

        End Try
    End Sub


    ''' <summary>
    ''' Sets only Receiver and leaves Payment_Currency as it was.
    ''' </summary>
    Private Sub B_Credit_Card_Click(sender As Object, e As EventArgs) Handles B_VISA.Click
        Frm_Operation_Close_Quotation_Order.Receiver = "VISA"
        Close_Order()
    End Sub

    ''' <summary>
    ''' Both boxes must be filled in. In per-unit mode, Final_Price is the new price times Qty,
    ''' rounded to a whole number with Math.Round's banker's rounding; for example, 12.4 × 3 = 37.2
    ''' gives 37, and 36.5 gives 36.
    ''' </summary>
    Private Sub B_Set_Price_Click(sender As Object, e As EventArgs) Handles B_Set_Price.Click
        If Me.T_Item_Discount.Text <> "" And Me.T_New_Price.Text <> "" Then
            If ConfigurationManager.AppSettings.Get("Sales Discount Per Unit") = "True" Then
                Final_Price = Math.Round(T_New_Price.Text * Qty)

                sql = " Update Quotation_Details set 
            Price=@New_Price,Total_Price=@Final_Price,
            final_price =@Final_Price
            where ID = @ID"
            Else

                sql = " Update Quotation_Details set
                Item_Discount =@Item_Discount, 
                    final_price =@New_Price 
                where ID = @ID"

            End If


            ' All four parameters are added whichever statement was chosen, and each statement
            ' uses only the ones it references.
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@New_Price", Me.T_New_Price.Text)
            cmd.Parameters.AddWithValue("@Final_Price", If(Final_Price, ""))
            cmd.Parameters.AddWithValue("@Item_Discount", Me.T_Item_Discount.Text)
            cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' VAT is recalculated in a separate update after the first one, so it reads the
            ' final_price just stored; for example, a final_price of 37 at 11 percent gives 4.07.
            sql = " Update Quotation_Details set
                VAT_AMOUNT = final_price * 0.01 * VAT_Percentage 
                where ID = @ID"

            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Reloads the grid so it shows the new price and VAT, then hides the panel.
            Load_Order_Items()
            P_Discount.Visible = False
        Else
            LocalizedMsgBox("New Price and Item Discounts are Mandatory")

        End If
    End Sub

    ''' <summary>
    ''' The lookup form is told which form opened it through T_Receiver before it is shown.
    ''' </summary>
    Private Sub B_Load_Supplier_Click(sender As Object, e As EventArgs) Handles BP_Load_Supplier.Click
        Frm_LookUp.T_Receiver.Text = "Quotation New"
        Frm_LookUp.Show()
    End Sub

End Class
