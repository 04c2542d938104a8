' Closes a quotation order: Load reads the client's row and the order's item lines, sums their
' final prices into a subtotal and applies a percentage discount. The discount can instead be
' derived from a typed total. Save_Invoice gives the order an invoice number and writes totals and
' taxes to its Quotation_Main row. Print_Invoice empties and refills Z_Receipt and
' Z_Receipt_Details, then shows a print form and can send an email or SMS. Every query opens and
' closes the one shared connection, and results are read by position through the DG_Temp grid.
' Save_Invoice must run before closing is allowed, and Receiver and C_ID must be set before Load.
Imports System.Data.SqlClient
Imports Microsoft.Office.Interop
Public Class Frm_Operation_Close_Quotation_Order
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim newtable As Short
    ''' <summary>
    ''' Read in Load, so it must be set before the form loads; "Report" loads the stored totals
    ''' read-only, and makes Save and Close print without saving.
    ''' </summary>
    Public Receiver As String
    ''' <summary>
    ''' While 0, FormClosing writes the invoice number and totals once more and then sets it to 1;
    ''' Report mode sets it to 1 in Load, so no write happens on close.
    ''' </summary>
    Dim flag As Short
    ''' <summary>
    ''' FormClosing cancels the close unless this is 1; Save_Invoice and Save and Close set it.
    ''' </summary>
    Dim Skip_Close_Confirmation As Integer
    Public Waiter As String
    Public Client As String
    Public Seats As String
    Public Room_ID As String
    Public C_ID As String
    ''' <summary>
    ''' Taken from Clients.account_Balance; Save_Invoice adds the after-tax total to it, e.g. 100 +
    ''' 222 gives a Balance_After of 322.
    ''' </summary>
    Public Balance_Before As String
    Public Balance_After As String
    Public Client_Room As String
    Public Total_Excise_Tax As String
    Public Total_State_Tax As String
    Public Total_Additional_Tax As String
    Public Total_After_Tax As String
    Public Payment_Currency As String
    Dim Excel_Save_Directory1 As String
    Dim Excel_Save_Directory2 As String
    Public Prefix As String
    Public A_ID As String
    Public Col_Id As String
    Public Discount As String
    ''' <summary>
    ''' Holds only the USD entry; Print_Invoice uses index 0 to spell the after-tax total in words.
    ''' </summary>
    Dim currencies As New List(Of CurrencyInfo)
    ''' <summary>
    ''' 1 after Calculate Discount derived the percentage from a typed total, or in Report mode.
    ''' </summary>
    Dim DISC_Flag As Integer
    ''' <summary>
    ''' Email, MOF, Address and Mobile come from the client row in Load and feed the receipt, the
    ''' email print form and the SMS.
    ''' </summary>
    Dim Email As String
    Dim Entry_Date As String
    Dim Bulk_ID As String
    Dim SMS_BODY As String
    Dim MOF As String
    Dim Address As String
    Dim Mobile As String
    ''' <summary>
    ''' Client data and item lines must be loaded before Trigger_Discounts runs at the end, because
    ''' it computes the total from the subtotal built here.
    ''' </summary>
    Private Sub Frm_Operation_Close_Quotation_Order_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cls_Other_Functions.SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        flag = 0
        DISC_Flag = 0
        If Receiver <> "M" Then
        Else
        End If

        con = New SqlConnection
        ' The connection string is the first appSettings entry by index, so the order of entries
        ' in the config file decides which value is used.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Excel_Save_Directory1 = System.Configuration.ConfigurationManager.AppSettings.Get("Excel_Save_Directory1")
        Excel_Save_Directory2 = System.Configuration.ConfigurationManager.AppSettings.Get("Excel_Save_Directory2")
        currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))

        T_Discount.Focus()

        ' Access rights "1" and "2" may edit the discount and total; other users need a manager
        ' card through Check_Manager_Access to unlock the same controls.
        If Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Then
            T_Discount.Enabled = True
            B_Calculate_Discount.Enabled = True
            T_Total.Enabled = True
        Else
            T_Discount.Enabled = False
            B_Calculate_Discount.Enabled = False
            T_Total.Enabled = False
        End If
        Skip_Close_Confirmation = 0
        ' Expects one matching client row; its values are read from DG_Temp row 0 by column
        ' position, in the order of this select list.
        sql = " select account_Balance,Room,MOF,ADDRESS,MOBILE,Email  FROM Clients where ID=@C_ID  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt)
        con.Close()
        DG_Temp.DataSource = Dt
        Balance_Before = DG_Temp.Item(0, 0).Value.ToString
        Room_ID = DG_Temp.Item(1, 0).Value.ToString
        MOF = DG_Temp.Item(2, 0).Value.ToString
        Address = DG_Temp.Item(3, 0).Value.ToString
        Mobile = DG_Temp.Item(4, 0).Value.ToString
        Email = DG_Temp.Item(5, 0).Value.ToString
        ' Only lines with a nonzero price that are not deleted are shown. Code elsewhere reads the
        ' columns by index in this order: 1 price, 2 qty, 3 total price, 4 item discount, 5 final
        ' price, 7 item id, 8 type.
        sql = " select Description as [ITEM],PRICE ,qty,Total_Price,Item_Discount,Final_Price,O_Date,ITEM_ID,TYPE FROM Quotation_Details where O_ID= @O_ID  and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID =@Shift_ID and Price <>'0' and delete_flag='0' order by Description asc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text.ToString)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim Dt1 As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt1)
        con.Close()
        DG2.DataSource = Dt1
        With DG2
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG1"
            DG2.Columns(0).Width = 320
            DG2.Columns(1).Width = 130
            DG2.Columns(2).Width = 100
            DG2.Columns(3).Width = 100
            ' ITEM_ID and TYPE stay in the grid, hidden, because Print_Invoice reads them to look
            ' up barcodes.
            DG2.Columns(7).Visible = False
            DG2.Columns(8).Visible = False
        End With
        T_S_Total.Text = "0"
        ' String plus Double adds numerically here, e.g. "0" + 12.5 then "12.5" + 7.5 gives 20.
        ' The empty Catch ends the sum at the first unreadable row, such as the trailing new row,
        ' and keeps the sum so far. With no items the subtotal stays 0.
        Try
            Dim w As Short = 0
            Do
                T_S_Total.Text += CDbl(DG2.Item(5, w).Value.ToString)
                w += 1
            Loop Until w = DG2.Rows.Count
        Catch

        End Try

        ' The total starts equal to the subtotal; Trigger_Discounts below then applies any
        ' discount already in the box.
        T_Total.Text = T_S_Total.Text
        ' Report mode shows the stored subtotal, discount, total, date and remarks in place of the
        ' computed ones. DISC_Flag = 1 stops Trigger_Discounts from recalculating the total.
        If Receiver = "Report" Then
            sql = " select subtotal,discount,total,O_Date,remarks from Quotation_Main where O_ID= @O_ID  and Operation_Day=@Operation_Day and Operation_Day_Order_ID= @Operation_Day_Order_ID and Shift_ID=@Shift_ID  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt2)
            con.Close()
            DG_Temp.DataSource = Dt2
            T_S_Total.Text = DG_Temp.Item(0, 0).Value.ToString
            T_Discount.Text = DG_Temp.Item(1, 0).Value.ToString
            T_Total.Text = DG_Temp.Item(2, 0).Value.ToString
            T_Entry_Date.Text = DG_Temp.Item(3, 0).Value.ToString
            T_Remarks.Text = DG_Temp.Item(4, 0).Value.ToString.Trim
            T_S_Total.Enabled = False
            T_Discount.Enabled = False
            T_Total.Enabled = False
            T_Remarks.Enabled = False
            CB_Settle_Payment.Visible = False
            flag = "1"
            DISC_Flag = 1
        End If
        Trigger_Discounts()
        ' Each checkbox appears only when its setting is exactly "True"; any other value, or a
        ' missing one, hides it.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Send SMS") = "True" Then
            CB_Send_SMS.Visible = True
        Else
            CB_Send_SMS.Visible = False
        End If
        If System.Configuration.ConfigurationManager.AppSettings.Get("Send Email") = "True" Then
            CB_Send_Email.Visible = True
        Else
            CB_Send_Email.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Keeps the order's existing invoice number, or assigns the next one for the prefix. It then
    ''' recomputes taxes from T_Total and updates the Quotation_Main row matched by the four order
    ''' keys.
    ''' </summary>
    Public Sub Save_Invoice()
        sql = " select I_ID from Quotation_Main  where O_ID= @O_ID and Operation_day=@Operation_Day and Operation_Day_Order_ID= @Operation_Day_Order_ID and Shift_Id=@Shift_ID  "

        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt)
        con.Close()
        DG_Temp.DataSource = Dt
        T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
        ' "0" means the order has no invoice number yet. The next number is the prefix's maximum
        ' plus one, e.g. 41 gives 42. With no rows for the prefix, max returns NULL, which reads
        ' as "", CInt fails and the Catch starts at 1.
        If T_I_ID.Text = "0" Then
            Try
                sql = " select max(I_ID) from Quotation_Main where Prefix =@Prefix "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Prefix", If(Prefix, ""))
                adp = New SqlDataAdapter(cmd)
                Dim Dt1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Dt1)
                con.Close()
                DG_Temp.DataSource = Dt1
                T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                T_I_ID.Text = CInt(T_I_ID.Text) + 1
            Catch
                T_I_ID.Text = "1"

            End Try
        End If
        Total_Excise_Tax = "0"
        ' State_Tax and Additional_Tax are percentages of the discounted total. For example, a
        ' total of 200 with state tax 11 and additional tax 0 gives 22, 0 and 222 after tax;
        ' excise is always 0.
        Total_State_Tax = T_Total.Text * Frm_Main.State_Tax * 0.01
        Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
        Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)
        ' Credit_Flag is always written as '0'; the four keys in the Where clause match the ones
        ' used when the invoice number was read.
        sql = " Update Quotation_Main set A_ID=@A_ID,Prefix=@Prefix,I_ID =@I_ID,Subtotal=@Subtotal,Discount=@Discount, Total =@Total,Remarks =@Remarks,Modified_By =@Modified_By,Credit_Flag='0',  State_Tax =@State_Tax, Excise_Tax =@Excise_Tax, Additional_Tax =@Additional_Tax, Total_After_Tax =@Total_After_Tax where O_ID =@O_ID and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID=@Shift_ID"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@A_ID", If(A_ID, ""))
        cmd.Parameters.AddWithValue("@Prefix", If(Prefix, ""))
        cmd.Parameters.AddWithValue("@I_ID", T_I_ID.Text)
        cmd.Parameters.AddWithValue("@Subtotal", T_S_Total.Text)
        cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
        cmd.Parameters.AddWithValue("@Total", T_Total.Text)
        cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
        cmd.Parameters.AddWithValue("@Modified_By", Frm_Login.T_USER.Text.ToUpper)
        cmd.Parameters.AddWithValue("@State_Tax", Total_State_Tax)
        cmd.Parameters.AddWithValue("@Excise_Tax", Total_Excise_Tax)
        cmd.Parameters.AddWithValue("@Additional_Tax", Total_Additional_Tax)
        cmd.Parameters.AddWithValue("@Total_After_Tax", Total_After_Tax)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Balance_After is only kept in this form field; this method does not write it to Clients.
        Balance_After = CDbl(Balance_Before) + CDbl(Total_After_Tax)
        Skip_Close_Confirmation = 1
    End Sub
    ''' <summary>
    ''' Both receipt tables are emptied first, so they hold only this order's receipt. Taxes are
    ''' recomputed the same way as in Save_Invoice, so Report mode, which skips saving, still gets
    ''' them.
    ''' </summary>
    Public Sub Print_Invoice()
        sql = "truncate table Z_Receipt"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()

        sql = "truncate table Z_Receipt_Details"
        cmd = New SqlCommand(sql, con)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        Total_Excise_Tax = "0"
        Total_State_Tax = T_Total.Text * Frm_Main.State_Tax * 0.01
        Total_Additional_Tax = T_Total.Text * Frm_Main.Additional_Tax * 0.01
        Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)
        Dim Total_Tax As String = CDbl(Total_State_Tax) + CDbl(Total_Additional_Tax) + CDbl(Total_Excise_Tax)
        Dim Final_Total_LBP As String
        Dim Final_Total_USD As String
        Dim Invoice_txt As String

        ' CInt rounds before the check, so an after-tax total of 0.4 prints zero amounts while 0.8
        ' rounds to 1 and is converted.
        If CInt(Total_After_Tax) < 1 Then
            Final_Total_USD = "0"
            Final_Total_LBP = "0"
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            ' Under Multiply the main currency is LBP, so the total is already the LBP amount.
            Final_Total_USD = CDbl(Total_After_Tax) / Frm_Main.LBP_RATE_SELL
            Final_Total_LBP = CDbl(Total_After_Tax)
        Else
            ' The total is in USD here and is multiplied into LBP, e.g. 10 at a rate of 1500 gives
            ' 15000.
            Final_Total_USD = CDbl(Total_After_Tax)
            Final_Total_LBP = CDbl(Total_After_Tax) * Frm_Main.LBP_RATE_SELL
        End If

        Try
            ' Any failure converting or spelling the amount leaves the text empty instead of
            ' stopping the receipt.
            Dim toWords = New ToWord(Convert.ToDecimal(Total_After_Tax), currencies(0))
            Invoice_txt = toWords.ConvertToEnglish()
        Catch ex As Exception
            Invoice_txt = String.Empty
        End Try
        ' With no client (C_ID empty or "0") an empty Client literal is stored; @Client is still
        ' added below but only the second statement uses it.
        If C_ID = "" Or C_ID = "0" Then
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd,Total_LBP,Invoice_txt,MOF,Address,Phone) values  (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,'',@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD,@Total_LBP,@Invoice_txt,@MOF,@Address,@Phone)"
        Else
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd,Total_LBP,Invoice_txt,MOF,Address,Phone) values  (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,@Client,@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD,@Total_LBP,@Invoice_txt,@MOF,@Address,@Phone)"
        End If
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
        cmd.Parameters.AddWithValue("@O_Date", T_Entry_Date.Text)
        cmd.Parameters.AddWithValue("@Subtotal", T_S_Total.Text)
        cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
        cmd.Parameters.AddWithValue("@Total", T_Total.Text)
        cmd.Parameters.AddWithValue("@I_ID", T_I_ID.Text)
        cmd.Parameters.AddWithValue("@Client", If(Client, ""))
        cmd.Parameters.AddWithValue("@State_Tax", Total_State_Tax)
        cmd.Parameters.AddWithValue("@Excise_Tax", Total_Excise_Tax)
        cmd.Parameters.AddWithValue("@Additional_Tax", Total_Additional_Tax)
        cmd.Parameters.AddWithValue("@Total_After_Tax", Total_After_Tax)
        cmd.Parameters.AddWithValue("@Total_Tax", Total_Tax)
        cmd.Parameters.AddWithValue("@Total_USD", Final_Total_USD)
        cmd.Parameters.AddWithValue("@Total_LBP", Final_Total_LBP)
        cmd.Parameters.AddWithValue("@Invoice_txt", Invoice_txt)
        cmd.Parameters.AddWithValue("@MOF", If(MOF, ""))
        cmd.Parameters.AddWithValue("@Address", If(Address, ""))
        cmd.Parameters.AddWithValue("@Phone", If(Mobile, ""))
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Rows.Count - 1 leaves out the grid's trailing new row. With no items the loop does not
        ' run and Z_Receipt_Details stays empty; a failure mid-loop stops the remaining lines
        ' and shows a message.
        Try
            Dim X As Short = 0
            Do While X < DG2.Rows.Count - 1
                ' Removing ".00" shortens whole amounts for the receipt, e.g. "15.00" becomes
                ' "15"; other decimals stay as they are.
                Dim Price As String = DG2.Item(1, X).Value.ToString.Replace(".00", "")
                Dim Total_Price As String = DG2.Item(3, X).Value.ToString.Replace(".00", "")
                Dim Final_Price As String = DG2.Item(5, X).Value.ToString.Replace(".00", "")
                Dim Barcode As String
                ' SERVICE lines have no stock row, so they print "SERVICE". Other lines look up
                ' their barcode by ITEM_ID, and a missing row or a barcode of "0" prints as empty.
                If DG2.Item(8, X).Value.ToString = "SERVICE" Then
                    Barcode = "SERVICE"
                Else
                    sql = "Select Barcode from stock where id=@ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", DG2.Item(7, X).Value.ToString)
                    adp = New SqlDataAdapter(cmd)
                    Dim DT7 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(DT7)
                    con.Close()
                    DG_Temp.DataSource = DT7
                    If DT7.Rows.Count = 0 Then
                        Barcode = ""
                    Else
                        Barcode = DG_Temp.Item(0, 0).Value.ToString
                    End If
                End If
                If Barcode = "0" Then
                    Barcode = ""
                End If
                sql = "insert into Z_Receipt_Details (Description,Price,Qty,Total_Price,Item_Discount,Final_Price,Barcode) values (@Description,@Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Barcode)"
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Description", DG2.Item(0, X).Value.ToString)
                cmd.Parameters.AddWithValue("@Price", Price)
                cmd.Parameters.AddWithValue("@Qty", DG2.Item(2, X).Value.ToString)
                cmd.Parameters.AddWithValue("@Total_Price", Total_Price)
                cmd.Parameters.AddWithValue("@Item_Discount", DG2.Item(4, X).Value.ToString)
                cmd.Parameters.AddWithValue("@Final_Price", Final_Price)
                cmd.Parameters.AddWithValue("@Barcode", Barcode)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                X += 1
            Loop
        Catch ex As Exception
            con.Close()
            MsgBox("Some receipt lines could not be printed: " & ex.Message)
        End Try
        ' With Send Email checked the email-capable print form gets the address and order number
        ' before it is first shown (it loads once); the A4 setting also prints through it.
        If CB_Send_Email.Checked = True Then
            Frm_Print_Quotation_Email.Email = Email
            Frm_Print_Quotation_Email.InvoiceID = T_O_ID.Text
            Frm_Print_Quotation_Email.Show()
        End If
        ' The A4 setting prints through the email print form; any other value uses the standard
        ' print form.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Print Invoice") = "A4" Then
            Frm_Print_Quotation_Email.Show()
        Else
            Frm_Print_Quotation.Show()
        End If

        ' The SMS goes out after the receipt is built and the print form is shown.
        If CB_Send_SMS.Checked = True Then
            Send_SMS_To_Client()
        End If
    End Sub
    ''' <summary>
    ''' Numbers the message one past the highest Bulk_ID, or 1 when the table is empty and max
    ''' returns NULL. Any error is swallowed, and the provider's reply is not checked.
    ''' </summary>
    Sub Send_SMS_To_Client()
        Try
            Dim MobileNumber As String
            MobileNumber = Mobile
            sql = " select max(Bulk_ID) from Bulk_SMS_Details "
            cmd = New SqlCommand(sql, con)
            adp = New SqlDataAdapter(cmd)
            Dim Dt12 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt12)
            con.Close()
            DG_Temp.DataSource = Dt12
            Bulk_ID = DG_Temp.Item(0, 0).Value.ToString
            If Bulk_ID = "" Then
                Bulk_ID = "1"
            Else
                Bulk_ID = CInt(Bulk_ID) + 1
            End If
            ' An 8-character number starting "03" drops its leading 0, e.g. "03123456" becomes
            ' "9613123456". Other 8-character numbers get "961" in front, and any other length
            ' sends nothing. The result replaces the Mobile field.
            If Mobile.StartsWith("03") And Mobile.Length = 8 Then
                Mobile = "961" & Mobile.Substring(1, 7)
            ElseIf Mobile.Length = 8 Then
                Mobile = "961" & Mobile
            Else
                Exit Sub
            End If
            ' The body is the "SMS Quote1" setting, the discounted total, a line break, then "SMS
            ' Quote2".
            SMS_BODY = System.Configuration.ConfigurationManager.AppSettings.Get("SMS Quote1") & T_Total.Text & Chr(13) & Chr(10) & System.Configuration.ConfigurationManager.AppSettings.Get("SMS Quote2")
            Dim SMS_Output As String = Cls_Send_SMS_Broadnet.FnSendSMSType3(Bulk_ID, Mobile, SMS_BODY, Frm_Main.Sender_ID)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Allows Backspace, and a digit only if the current text with the digit added at the end stays
    ''' at or below 100. For example, "10" then "0" is accepted as 100, but "10" then "5" is refused
    ''' as 105. A decimal point can't be typed.
    ''' </summary>
    Private Sub T_Discount_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Discount.KeyPress
        If e.KeyChar = ChrW(Keys.Back) Then

        Else
            If Char.IsNumber(e.KeyChar) Then
                If CDbl(T_Discount.Text & e.KeyChar.ToString) <= 100 Then
                    e.Handled = False
                Else
                    e.Handled = True
                End If
            Else
                e.Handled = True
            End If
        End If
    End Sub
    Private Sub T_Discount_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_Discount.TextChanged
        Trigger_Discounts()
    End Sub
    ''' <summary>
    ''' Only runs while DISC_Flag is 0, so a derived or Report-mode discount keeps its total. An
    ''' empty box resets the total to the subtotal and the discount to "0". Remarks are hidden last
    ''' because setting T_Total shows them through its TextChanged handler. Otherwise, a subtotal of
    ''' 250 with 12 percent gives 250 - 30 = 220, rounded to 2 places. Text that is not a number
    ''' leaves the total unchanged.
    ''' </summary>
    Sub Trigger_Discounts()
        Try
            If DISC_Flag = 0 Then
                If T_Discount.Text = "" Then
                    T_Total.Text = T_S_Total.Text
                    T_Discount.Text = "0"
                    T_Remarks.Clear()
                    L_Remarks.Visible = False
                    T_Remarks.Visible = False
                Else
                    T_Total.Text = T_S_Total.Text - (T_Discount.Text * T_S_Total.Text) / 100

                    T_Total.Text = Math.Round(CDbl(T_Total.Text), 2)
                End If
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' The order number can't be typed into; the subtotal box below is locked the same way.
    ''' </summary>
    Private Sub T_Table_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_O_ID.KeyPress
        e.Handled = True
    End Sub
    Private Sub T_S_Total_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_S_Total.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Accepts digits and Backspace (code 8) only, so a total typed here is a whole number.
    ''' </summary>
    Private Sub T_Total_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Total.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Then
            e.Handled = False
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Refuses the single quote character (code 39) in remarks.
    ''' </summary>
    Private Sub T_Remarks_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T_Remarks.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub
    ''' <summary>
    ''' A total that differs from the subtotal is first turned into a discount percentage. A nonzero
    ''' discount needs a remark. Report mode prints without saving. Setting Skip_Close_Confirmation
    ''' lets Me.Close pass FormClosing, which then runs its own write while flag is 0.
    ''' </summary>
    Private Sub B_Save_And_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Save_And_Close.Click
        If T_S_Total.Text <> T_Total.Text Then
            B_Calculate_Discount_Click(Nothing, Nothing)
        End If
        If T_Discount.Text = "" Then
            T_Discount.Text = "0"
        End If
        ' For example, a discount of "12.5" with empty remarks shows the message and nothing is
        ' saved or printed.
        If T_Discount.Text <> "0" And T_Remarks.Text = "" Then
            MsgBox("Remark Is Mandatory")
        Else
            If Receiver <> "Report" Then
                CB_Settle_Payment.Checked = True
                Save_Invoice()
            Else
                CB_Settle_Payment.Checked = False
            End If
            Skip_Close_Confirmation = 1
            Print_Invoice()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Saves without printing; Save_Invoice sets Skip_Close_Confirmation, so the Close call is not
    ''' cancelled.
    ''' </summary>
    Private Sub B_Save_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If T_Discount.Text = "" Then
            T_Discount.Text = "0"
        End If
        If T_Discount.Text <> "0" And T_Remarks.Text = "" Then
            MsgBox("Remark Is Mandatory")
        Else
            Save_Invoice()
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Writes one header row and one data row to a new workbook, then saves it under a timestamp
    ''' name in both configured directories. The directory is joined to the name directly, so each
    ''' setting must end with a path separator.
    ''' </summary>
    Sub Insert_Into_Excel()
        Dim xlApp As Microsoft.Office.Interop.Excel.Application
        Dim xlWorkBook As Microsoft.Office.Interop.Excel.Workbook
        Dim xlWorkSheet As Microsoft.Office.Interop.Excel.Worksheet
        Dim misValue As Object = System.Reflection.Missing.Value
        xlApp = New Microsoft.Office.Interop.Excel.Application
        xlWorkBook = xlApp.Workbooks.Add(misValue)
        xlWorkSheet = xlWorkBook.Sheets("sheet1")

        xlWorkSheet.Cells(1, 1) = "Entry Date"
        xlWorkSheet.Cells(1, 2) = "Invoice Number"
        xlWorkSheet.Cells(1, 3) = "Client ID"
        xlWorkSheet.Cells(1, 4) = "Client Name"
        xlWorkSheet.Cells(1, 5) = "Room ID"
        xlWorkSheet.Cells(1, 6) = "Amount"
        xlWorkSheet.Cells(2, 1) = T_Entry_Date.Text
        xlWorkSheet.Cells(2, 2) = T_I_ID.Text
        xlWorkSheet.Cells(2, 3) = C_ID
        xlWorkSheet.Cells(2, 4) = Client
        xlWorkSheet.Cells(2, 5) = Client_Room
        xlWorkSheet.Cells(2, 6) = T_Total.Text
        Dim D As String
        D = Now
        Dim D_Formated As String
        D_Formated = Now.ToString("ddMMyyyyhhmmss")
        xlWorkSheet.SaveAs(Excel_Save_Directory1 & D_Formated & ".xlsx")
        xlWorkSheet.SaveAs(Excel_Save_Directory2 & D_Formated & ".xlsx")
        xlWorkBook.Close()
        xlApp.Quit()
        releaseObject(xlApp)
        releaseObject(xlWorkBook)
        releaseObject(xlWorkSheet)
    End Sub
    ''' <summary>
    ''' Releases the COM reference on the Excel object; the Finally forces a garbage collection
    ''' after every release, even a failed one.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing
        Finally
            GC.Collect()
        End Try
    End Sub
    ''' <summary>
    ''' Derives the percentage from the typed total; a subtotal of 250 and a total of 220 give 30 /
    ''' 2.5 = 12. DISC_Flag is set before the text changes, so Trigger_Discounts leaves the typed
    ''' total alone. Above 100, which happens when the total is negative, DISC_Flag is cleared
    ''' first, so setting "0" recomputes the total back to the subtotal.
    ''' </summary>
    Private Sub B_Calculate_Discount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B_Calculate_Discount.Click
        DISC_Flag = 1
        T_Discount.Enabled = False
        T_Discount.Text = (T_S_Total.Text - T_Total.Text) / (T_S_Total.Text * 0.01)
        T_Discount.Text = Math.Round(CDbl(T_Discount.Text), 2)
        If T_Discount.Text > 100 Then
            DISC_Flag = 0
            T_Discount.Text = "0"
            T_Discount.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Any change to the total, including ones made by Trigger_Discounts, shows the remarks box.
    ''' </summary>
    Private Sub T_Total_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Total.TextChanged
        L_Remarks.Visible = True
        T_Remarks.Visible = True
    End Sub
    ''' <summary>
    ''' Checking the box shows an empty, focused field for the access card; unchecking it hides the
    ''' field.
    ''' </summary>
    Private Sub CB_Manager_Clearance_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CB_Manager_Clearance.CheckedChanged
        If CB_Manager_Clearance.Checked = True Then
            L_Access_Card.Visible = True
            T_Access_Card.Visible = True
            T_Access_Card.Clear()
            T_Access_Card.Focus()
        Else
            L_Access_Card.Visible = False
            T_Access_Card.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Refuses the single quote; Enter runs the access check.
    ''' </summary>
    Private Sub T_Access_Card_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles T_Access_Card.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If (Asc(e.KeyChar) = Keys.Enter) Then
            Check_Manager_Access()
        End If
    End Sub
    ''' <summary>
    ''' The code must match exactly one user; no match or duplicates show "Invalid Access Code".
    ''' Rights 1 or 2 unlock the discount controls and put the user's name, upper-cased, into
    ''' remarks, which meets the remark rule. Right 0 is refused, and other values do nothing.
    ''' </summary>
    Sub Check_Manager_Access()
        sql = " select count(User_Name) from users where Code =@Code"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Code", T_Access_Card.Text)
        adp = New SqlDataAdapter(cmd)
        Dim Dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(Dt)
        con.Close()
        DG_Temp.DataSource = Dt
        Dim ACCESS As Integer = DG_Temp.Item(0, 0).Value
        If ACCESS = 1 Then
            sql = " select Access_Right,User_Name from users where Code =@Code"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Code", T_Access_Card.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Dt1 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt1)
            con.Close()
            DG_Temp.DataSource = Dt1
            Dim Access_Right As Integer = DG_Temp.Item(0, 0).Value
            If Access_Right = 2 Or Access_Right = "1" Then
                L_Access_Card.Visible = False
                T_Access_Card.Visible = False
                CB_Manager_Clearance.Checked = False
                T_Discount.Enabled = True
                B_Calculate_Discount.Enabled = True
                T_Total.Enabled = True
                T_Remarks.Text = DG_Temp.Item(1, 0).Value.ToString.ToUpper
            ElseIf Access_Right = 0 Then
                MsgBox("Access is allowed for managers only")
                T_Access_Card.Clear()
            End If
        Else
            MsgBox("Invalid Access Code")
            T_Access_Card.Clear()
        End If
    End Sub
    ''' <summary>
    ''' Closing is cancelled until Skip_Close_Confirmation is 1. After that, while flag is 0, the
    ''' invoice number, totals and remarks are written again. Unlike Save_Invoice, a missing number
    ''' is taken from the maximum over all prefixes. Setting flag to 1 stops a second write.
    ''' </summary>
    Private Sub Frm_Operation_Close_Quotation_Order_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Skip_Close_Confirmation <> 1 Then
            MsgBox("You Need to save the Invoice before you close this page")
            e.Cancel = True
            Return
        End If
        If flag = 0 Then
            If T_Discount.Text = "" Then
                T_Discount.Text = "0"
            End If
            sql = " select I_ID from Quotation_Main  where O_ID= @O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID= @Operation_Day_Order_ID  and Shift_ID =@Shift_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text.ToString)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
            adp = New SqlDataAdapter(cmd)
            Dim Dt As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(Dt)
            con.Close()
            DG_Temp.DataSource = Dt
            T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
            If T_I_ID.Text = "0" Then
                sql = " select max(I_ID) from Quotation_Main "
                cmd = New SqlCommand(sql, con)
                adp = New SqlDataAdapter(cmd)
                Dim Dt1 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(Dt1)
                con.Close()
                DG_Temp.DataSource = Dt1
                T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                T_I_ID.Text = CInt(T_I_ID.Text) + 1
            End If
            sql = " update Quotation_Main set I_ID =@I_ID,subtotal=@Subtotal,discount=@Discount, total =@Total,remarks =@Remarks where O_ID =@O_ID  and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID=@Shift_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@I_ID", T_I_ID.Text)
            cmd.Parameters.AddWithValue("@Subtotal", T_S_Total.Text)
            cmd.Parameters.AddWithValue("@Discount", T_Discount.Text)
            cmd.Parameters.AddWithValue("@Total", T_Total.Text.ToString)
            cmd.Parameters.AddWithValue("@Remarks", T_Remarks.Text)
            cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            flag = 1
        End If
    End Sub
End Class
