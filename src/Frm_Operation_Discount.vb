' Lets the user change one order line: set its discount and final price from a percentage, a
' main-currency price or an equivalent-currency price, change its quantity up or down, or replace
' its unit price. Each change is written to Order_Details, and every statement opens and then
' closes the one shared SqlConnection. The caller fills Total_Price, Sales_Charge_Details_ID,
' Stock_ID and Type, and the KeyPress handlers record in Last_Modifier which price box the user
' typed in last, which B_Set_Price uses to recompute the other boxes before saving. Quantity
' changes on stock items also move Stock.qty, refresh expiry records and log a Stock_Trace row,
' and each save ends by reloading Frm_Operations_New's order items, hiding its discount panel and
' closing this form.
Imports System.Configuration
Imports System.Data.SqlClient
Public Class Frm_Operation_Discount
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim Temp As Integer
    ''' <summary>
    ''' Line total before discount, held as text; the discount arithmetic converts it implicitly, so
    ''' it must parse as a number, and it must be nonzero for the formulas that derive a discount
    ''' from a price.
    ''' </summary>
    Public Total_Price As String
    ''' <summary>
    ''' Order_Details row ID that every UPDATE here targets; a Nothing value is sent as an empty
    ''' string.
    ''' </summary>
    Public Sales_Charge_Details_ID As String
    ''' <summary>
    ''' Stock row whose qty moves when Type is "Stock".
    ''' </summary>
    Public Stock_ID As String
    ''' <summary>
    ''' Only the value "Stock" makes the quantity buttons touch Stock, expiry records and
    ''' Stock_Trace; any other value changes the order line alone.
    ''' </summary>
    Public Type As String
    ''' <summary>
    ''' Which price box got the last keystroke: "Discount", "Main" or "Equivalent", set by the
    ''' KeyPress handlers and Nothing until one of them fires; B_Set_Price recomputes from this box.
    ''' </summary>
    Dim Last_Modifier As String
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Frm_Operation_Discount_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        'sets sql connection
        con = New SqlConnection
        ' The connection string is the first appSettings entry, taken by position, not by key.
        con.ConnectionString = ConfigurationManager.AppSettings.Get(0)
        ' A Currency Control of "-" hides the equivalent-price controls; "Divide" and any other
        ' value choose the conversion direction in the check handlers.
        If ConfigurationManager.AppSettings.Get("Currency Control") = "-" Then
            L_Price_Before_Discount_Equivalent.Visible = False
            T_Price_Equivalent.Visible = False
        End If

        T_Unit_Price.Focus()
        T_Unit_Price.SelectAll()
        Me.TopMost = True
    End Sub

    Private Sub B_Set_Price_Click(sender As Object, e As EventArgs) Handles B_Set_Price.Click
        ' Both boxes must be filled. The last-edited box is treated as the source and the others
        ' are recomputed from it, so a value typed without pressing Enter or the check button is
        ' still used.
        If Not T_Item_Discount.Text = "" And Not T_New_Price_Main.Text = "" Then
            If Last_Modifier = "Discount" Then
                B_Check_Item_Discount_Click(Nothing, Nothing)
            ElseIf Last_Modifier = "Main" Then
                B_Check_Main_New_Price_Click(Nothing, Nothing)
            ElseIf Last_Modifier = "Equivalent" Then
                B_Check_Equivalent_New_Price_Click(Nothing, Nothing)
            Else
                ' No keystroke reached any price box, so nothing counts as edited and the form
                ' closes without writing.
                Me.Close()
                Exit Sub
            End If

            ' A zero new price is saved as 0.01 instead. For example, a 100% discount makes
            ' Math.Round(0, 2) put "0" in the box.
            If T_New_Price_Main.Text = "0" Or T_New_Price_Main.Text = "0.00" Then
                sql = " Update Order_Details set Item_Discount =@Item_Discount, final_price =N'" & "0.01" & "' where ID = @ID"
            Else
                sql = " Update Order_Details set Item_Discount =@Item_Discount, final_price =@Final_Price where ID = @ID"
            End If
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Item_Discount", T_Item_Discount.Text)
            cmd.Parameters.AddWithValue("@Final_Price", T_New_Price_Main.Text)
            cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
            con.Open()
            ' The first update runs in Try/Finally, so the connection is closed even if the
            ' statement throws.
            Try
                cmd.ExecuteNonQuery()
            Finally
                con.Close()
            End Try

            ' VAT is set in a second statement so that it reads the Final_Price just written. For
            ' example, a final price of 170 with Vat_Percentage 11 gives a VAT_Amount of 18.7.
            sql = " Update Order_Details set 
                VAT_Amount= Vat_Percentage*0.01*Final_Price
                where ID = @ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            ' Reloads the parent form's items so they show the saved values, then hides its
            ' discount panel.
            Frm_Operations_New.Load_Order_Items()
            Frm_Operations_New.P_Discount.Visible = False
            Me.Close()

        Else
            Cls_Other_Functions.LocalizedMsgBox("New Price and Item Discounts are Mandatory")
        End If
    End Sub

    Private Sub B_Check_Item_Discount_Click(sender As Object, e As EventArgs) Handles BP_Check_Item_Discount.Click
        If Not T_Item_Discount.Text = "" Then
            ' New price is the total minus the discount percent. For example, a total of 200 with
            ' a discount of 15 gives 200 - 200*0.01*15 = 170. Both operands are strings, so this
            ' relies on implicit numeric conversion.
            T_New_Price_Main.Text = Math.Round(((Total_Price) - (Total_Price * 0.01 * T_Item_Discount.Text)), 2)
            ' With "Divide", the equivalent is the main price times the rate, unrounded. Otherwise
            ' it is the main price divided by the rate, rounded to 2 places.
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                T_New_Price_Equivalent.Text = CDbl(T_New_Price_Main.Text) * Frm_Main.LBP_RATE_SELL
            Else
                T_New_Price_Equivalent.Text = Math.Round(CDbl(T_New_Price_Main.Text) / Frm_Main.LBP_RATE_SELL, 2)
            End If

            L_New_Price_Main.Text = "New Price " & Frm_Main.Main_Currency_Label
            L_New_Price_Equivalent.Text = "Equiv Price " & Frm_Main.Secondary_Currency_Label
        End If
    End Sub

    Private Sub B_Check_Main_New_Price_Click(sender As Object, e As EventArgs) Handles BP_Check_Main_New_Price.Click
        If Not T_New_Price_Main.Text = "" Then
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                T_New_Price_Equivalent.Text = CDbl(T_New_Price_Main.Text) * Frm_Main.LBP_RATE_SELL
            Else
                T_New_Price_Equivalent.Text = Math.Round(CDbl(T_New_Price_Main.Text) / Frm_Main.LBP_RATE_SELL, 2)
            End If

            L_New_Price_Main.Text = "New Price " & Frm_Main.Main_Currency_Label
            L_New_Price_Equivalent.Text = "Equiv Price " & Frm_Main.Secondary_Currency_Label

            ' Reverses the discount formula. For example, a total of 200 and a new price of 170
            ' give (200-170)/(0.01*200) = 15. Nothing clamps the result, so a price above the
            ' total yields a negative discount.
            T_Item_Discount.Text = Math.Round(((Total_Price) - (T_New_Price_Main.Text)) / (0.01 * Total_Price), 2)
        End If
    End Sub

    Private Sub B_Check_Equivalent_New_Price_Click(sender As Object, e As EventArgs) Handles BP_Check_Equivalent_New_Price.Click
        If Not T_New_Price_Equivalent.Text = "" Then
            ' Inverts the main-to-equivalent rule: with "Divide" the equivalent is divided by the
            ' rate and rounded, otherwise it is multiplied by it, unrounded.
            If ConfigurationManager.AppSettings.Get("Currency Control") = "Divide" Then
                T_New_Price_Main.Text = Math.Round(CDbl(T_New_Price_Equivalent.Text) / Frm_Main.LBP_RATE_SELL, 2)
            Else

                T_New_Price_Main.Text = CDbl(T_New_Price_Equivalent.Text) * Frm_Main.LBP_RATE_SELL
            End If

            L_New_Price_Main.Text = "New Price " & Frm_Main.Main_Currency_Label
            L_New_Price_Equivalent.Text = "Equiv Price " & Frm_Main.Secondary_Currency_Label

            ' The discount is derived from the main price just computed, so the equivalent box
            ' drives both other fields.
            T_Item_Discount.Text = Math.Round(((Total_Price) - (T_New_Price_Main.Text)) / (0.01 * Total_Price), 2)
        End If
    End Sub

    Private Sub T_Item_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Item_Discount.KeyPress
        ' Recorded on every key, including keys rejected below.
        Last_Modifier = "Discount"
        ' Backspace always passes. A digit passes only if the text with the key appended at its
        ' end stays at or under 100: "10" then "0" gives 100 and is kept, while "10" then "5"
        ' gives 105 and is dropped. Every other key, including the decimal point, is swallowed, so
        ' the discount stays a whole number.
        If e.KeyChar <> ChrW(Keys.Back) Then
            If Char.IsNumber(e.KeyChar) Then
                If CDbl(T_Item_Discount.Text & e.KeyChar.ToString) <= 100 Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End If
        ' Enter is swallowed above but still triggers the recalculation from the discount.
        If Asc(e.KeyChar) = Keys.Enter Then
            B_Check_Item_Discount_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub T_New_Price_Main_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price_Main.KeyPress

        Last_Modifier = "Main"
        ' Keys.Delete has the value 46, the same code as '.', so this test is what lets a decimal
        ' point in; the inner check then rejects a second point.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = "." Then
                If Me.T_New_Price_Main.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
        ' Enter recalculates the equivalent price and the discount from this box.
        If Asc(e.KeyChar) = Keys.Enter Then
            B_Check_Main_New_Price_Click(Nothing, Nothing)
        End If

    End Sub

    Private Sub T_Item_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Item_Discount.TextChanged

    End Sub

    Private Sub T_Unit_Price_TextChanged(sender As Object, e As EventArgs) Handles T_Unit_Price.TextChanged

    End Sub

    Private Sub T_New_Price_Equivalent_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_New_Price_Equivalent.KeyPress
        ' Uses the same filter as the main price box; Enter recomputes the main price and the
        ' discount from the equivalent.
        Last_Modifier = "Equivalent"
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = "." Then
                If Me.T_New_Price_Equivalent.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            B_Check_Equivalent_New_Price_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub B_Deduct_Click(sender As Object, e As EventArgs) Handles BP_Deduct.Click
        ' Modified QTY must be given and may not exceed the quantity sold, so the line can reach
        ' zero but not go negative.
        If Me.T_Modified_QTY.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Modified QTY is mandatory")
            Exit Sub
        End If
        If CDbl(T_Qty.Text) < CDbl(T_Modified_QTY.Text) Then
            Cls_Other_Functions.LocalizedMsgBox("Modified QTY is Greater than Sold Qty")
            Exit Sub
        End If
        ' From here on, the box holds the new quantity and feeds the total. For example, a unit
        ' price of 5, qty 10 and a modified amount of 3 give qty 7 and Total_Price 35.
        T_Qty.Text = CDbl(T_Qty.Text) - CDbl(T_Modified_QTY.Text)

        sql = " Update Order_Details set 
       Total_Price=@Total_Price,Qty=@Qty 
            where ID = @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Total_Price", CStr(CDbl(T_Unit_Price.Text) * CDbl(T_Qty.Text)))
        cmd.Parameters.AddWithValue("@Qty", T_Qty.Text)
        cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Must run after the first update, because it reads the Total_Price just written and
        ' applies the stored Item_Discount. For example, 35 at 10% gives a Final_Price of 31.5,
        ' and at 11% VAT a VAT_Amount of 3.465.
        sql = " Update Order_Details set Final_Price=(total_Price - Total_Price*0.01*Item_Discount),
                VAT_Amount= Vat_Percentage*0.01*(total_Price - Total_Price*0.01*Item_Discount)
                where ID = @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        ' Only stock items get the removed quantity added back to Stock.
        If Type = "Stock" Then
            sql = " Update Stock set qty= Qty + @Modified_Qty where ID = @Stock_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Modified_Qty", CDbl(T_Modified_QTY.Text))
            cmd.Parameters.AddWithValue("@Stock_ID", If(Stock_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            'Add this to item Expiry
            sql = "Select Barcode,Description,Category
                ,Warehouse,Expiry_Flag,Expiry_Date
                from Stock where id =@Stock_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Stock_ID", If(Stock_ID, ""))
            adp = New SqlDataAdapter(cmd)
            Dim ReturnedTable1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ReturnedTable1)
            con.Close()
            ' Rows(0) expects the stock row to exist. With no matching row it throws, and the
            ' trace below is not written, while the Order_Details and Stock updates above are
            ' already saved.
            Dim Barcode As String = ReturnedTable1.Rows(0).ItemArray(0).ToString
            Dim Description As String = ReturnedTable1.Rows(0).ItemArray(1).ToString
            Dim Category As String = ReturnedTable1.Rows(0).ItemArray(2).ToString
            Dim Warehouse As String = ReturnedTable1.Rows(0)("Warehouse").ToString
            Dim Expiry_Flag As String = ReturnedTable1.Rows(0)("Expiry_Flag").ToString.Trim
            Dim Expiry_date As String = ReturnedTable1.Rows(0)("Expiry_Date").ToString
            ' Expiry records are refreshed only when the trimmed Expiry_Flag is "1"; "Add" puts
            ' the quantity back.
            If Expiry_Flag = "1" Then
                Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode, T_Modified_QTY.Text, Expiry_date, Warehouse, "Add", "Sales Order Delete")
            End If

            ' Logs the returned quantity as a positive QTY with source 'Sales Delete', stamped
            ' with the login user in upper case and the client name from the order form.
            sql = "Insert into Stock_Trace(Warehouse,Barcode,Description,Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,Source,Client) VALUES  (@Warehouse,@Barcode,
                      @Description,@Category,@Qty,
                      @Entry_Date,@Last_Modified,@Last_Modified_By ,'Sales Delete',
                      @Client)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", ReturnedTable1.Rows(0)("warehouse").ToString)
            cmd.Parameters.AddWithValue("@Barcode", Barcode)
            cmd.Parameters.AddWithValue("@Description", Description)
            cmd.Parameters.AddWithValue("@Category", Category)
            cmd.Parameters.AddWithValue("@Qty", T_Modified_QTY.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Client", Frm_Operations_New.T_Client_Name.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If

        Frm_Operations_New.Load_Order_Items()
        Frm_Operations_New.P_Discount.Visible = False
        Me.Close()
    End Sub
    Private Sub B_ADD_Click(sender As Object, e As EventArgs) Handles BP_ADD.Click
        If Me.T_Modified_QTY.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Modified QTY is mandatory")
            Exit Sub
        End If

        ' There is no upper bound here, unlike Deduct. The quantity grows by the modified amount,
        ' then the total, final price and VAT are rebuilt in the same two ordered steps.
        T_Qty.Text = CDbl(T_Qty.Text) + CDbl(T_Modified_QTY.Text)
        sql = " Update Order_Details set 
        Total_Price=@Total_Price,Qty=@Qty 
            where ID = @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Total_Price", CStr(CDbl(T_Unit_Price.Text) * CDbl(T_Qty.Text)))
        cmd.Parameters.AddWithValue("@Qty", T_Qty.Text)
        cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = " Update Order_Details set Final_Price=(total_Price - Total_Price*0.01*Item_Discount),
                VAT_Amount= Vat_Percentage*0.01*(total_Price - Total_Price*0.01*Item_Discount)
                where ID = @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        If Type = "Stock" Then
            ' Adding to the sale takes the quantity out of Stock, the reverse of Deduct.
            sql = " Update Stock set qty= Qty - @Modified_Qty where ID = @Stock_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Modified_Qty", CDbl(T_Modified_QTY.Text))
            cmd.Parameters.AddWithValue("@Stock_ID", If(Stock_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()

            'Add this to item Expiry
            sql = "Select Barcode,Description,Category
                ,Warehouse,Expiry_Flag,Expiry_Date
                from Stock where id =@Stock_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Stock_ID", If(Stock_ID, ""))
            adp = New SqlDataAdapter(cmd)
            Dim ReturnedTable1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(ReturnedTable1)
            con.Close()
            Dim Barcode As String = ReturnedTable1.Rows(0).ItemArray(0).ToString
            Dim Description As String = ReturnedTable1.Rows(0).ItemArray(1).ToString
            Dim Category As String = ReturnedTable1.Rows(0).ItemArray(2).ToString
            Dim Warehouse As String = ReturnedTable1.Rows(0)("Warehouse").ToString
            Dim Expiry_Flag As String = ReturnedTable1.Rows(0)("Expiry_Flag").ToString.Trim
            Dim Expiry_date As String = ReturnedTable1.Rows(0)("Expiry_Date").ToString
            ' The expiry refresh uses "Deduct" here, mirroring the "Add" in the Deduct handler.
            If Expiry_Flag = "1" Then
                Cls_Stock_Expiry_Update.FnStockExpiryRefresh(Barcode, T_Modified_QTY.Text, Expiry_date, Warehouse, "Deduct", "Sales Order")
            End If
            sql = "Insert into Stock_Trace(Warehouse,Barcode,Description,
                Category,QTY,Entry_Date,Last_Modified,Last_Modified_by,
                    Source,Client) VALUES  (@Warehouse,@Barcode,
                  @Description,@Category,
                  @Qty,@Entry_Date,@Last_Modified,
                  @Last_Modified_By ,'Sales',
                  @Client)"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Warehouse", Warehouse)
            cmd.Parameters.AddWithValue("@Barcode", Barcode)
            cmd.Parameters.AddWithValue("@Description", Description)
            cmd.Parameters.AddWithValue("@Category", Category)
            ' The trace QTY gets a leading minus, so added sales show as negative movements and
            ' deductions as positive ones.
            cmd.Parameters.AddWithValue("@Qty", "-" & T_Modified_QTY.Text)
            cmd.Parameters.AddWithValue("@Entry_Date", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified", CStr(Now))
            cmd.Parameters.AddWithValue("@Last_Modified_By", Frm_Login.T_USER.Text.ToUpper)
            cmd.Parameters.AddWithValue("@Client", Frm_Operations_New.T_Client_Name.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If
        Frm_Operations_New.Load_Order_Items()
        Frm_Operations_New.P_Discount.Visible = False
        Me.Close()

    End Sub

    Private Sub B_Update_Unit_Price_Click(sender As Object, e As EventArgs) Handles B_Update_Unit_Price.Click
        If Me.T_Unit_Price.Text = "" Then
            Cls_Other_Functions.LocalizedMsgBox("Unit Price is mandatory")
            Exit Sub
        End If
        ' A new unit price resets Item_Discount to 0, so Total_Price and Final_Price both become
        ' the unit price times the current quantity. For example, 4.5 * 7 = 31.5.
        sql = " Update Order_Details set Price=@Price,
        Total_Price=@Total_Price, 
        Item_Discount ='0', final_price =@Final_Price
            where ID = @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Price", T_Unit_Price.Text)
        cmd.Parameters.AddWithValue("@Total_Price", CStr(CDbl(T_Unit_Price.Text) * CDbl(T_Qty.Text)))
        cmd.Parameters.AddWithValue("@Final_Price", CStr(CDbl(T_Unit_Price.Text) * CDbl(T_Qty.Text)))
        cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()


        ' VAT follows in a separate statement so that it uses the Final_Price just written.
        sql = " Update Order_Details set 
                VAT_Amount= Vat_Percentage*0.01*Final_Price
                where ID = @ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@ID", If(Sales_Charge_Details_ID, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        Frm_Operations_New.Load_Order_Items()
        Frm_Operations_New.P_Discount.Visible = False
        Me.Close()

    End Sub

    Private Sub T_Unit_Price_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Unit_Price.KeyPress

        ' Uses the same filter as the price boxes: digits, Backspace and, through Keys.Delete's
        ' value 46, one decimal point. Enter saves the new unit price at once.
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Delete Then
            If e.KeyChar = "." Then
                If Me.T_Unit_Price.Text.IndexOf(".") > -1 Then
                    e.Handled = True
                End If
            End If
        Else
            e.Handled = True

        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            B_Update_Unit_Price_Click(Nothing, Nothing)
        End If
    End Sub
End Class
