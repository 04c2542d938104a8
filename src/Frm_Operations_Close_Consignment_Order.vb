' A form for closing a consignment order. On load it reads the client's balance and contact
' fields, lists the order's detail lines in DG2 and sums them into a subtotal. The user can then
' set a percentage discount or a target total. Saving writes the invoice number, totals and taxes
' to Consignment_Order_Main, records a Client_Statement entry, and stages the receipt in the
' Z_Receipt tables before the print form opens. Every method shares one SqlConnection, which is
' opened and closed around each command, and uses DG_Temp as a scratch grid for single-value
' reads. FormClosing refuses to close until a save path has set Skip_Close_Confirmation. While
' flag is still 0, it also writes the totals back once more.
Imports System.Data.SqlClient
Imports System.Drawing
Imports System.Reflection
Imports Microsoft.Office.Interop

Public Class Frm_Operations_Close_Consignment_Order
    ''' <summary>
    ''' Every method reuses these four fields, so each query overwrites the previous command and
    ''' adapter, and the connection is opened just before each call and closed just after.
    ''' </summary>
    Dim sql As String
    Dim con As SqlConnection
    Dim cmd As SqlCommand
    Dim adp As SqlDataAdapter
    Dim newtable As Int16
    ''' <summary>
    ''' Set by the caller before the form loads. "Report" reprints stored totals, "CASH" or "VISA"
    ''' triggers an automatic save and close, and "M" makes Save_Invoice update an existing INVOICE
    ''' statement row instead of inserting a new one.
    ''' </summary>
    Public Receiver As String
    ''' <summary>
    ''' 0 means FormClosing still writes I_ID, subtotal, discount, total and remarks back to
    ''' Consignment_Order_Main. Report mode, B_Credit_Invoice_Click and FormClosing itself set it to
    ''' 1.
    ''' </summary>
    Dim flag As Int16
    ''' <summary>
    ''' FormClosing cancels every close until this is 1. Save_Invoice, B_Save_And_Close_Click and
    ''' the Report branch of B_Credit_Invoice_Click set it.
    ''' </summary>
    Dim Skip_Close_Confirmation As Int32
    Public Waiter As String
    Public Client As String
    Public Seats As String
    Public Room_ID As String
    Public C_ID As String
    ''' <summary>
    ''' Read from Clients.account_Balance on load. Save_Invoice adds the after-tax total to it to
    ''' get Balance_After.
    ''' </summary>
    Public Balance_Before As String
    Public Balance_After As String
    Public Client_Room As String
    Public Total_Excise_Tax As String
    Public Total_State_Tax As String
    Public Total_Additional_Tax As String
    Public Total_After_Tax As String
    ''' <summary>
    ''' Folder prefixes that Insert_Into_Excel joins directly to a timestamp file name, so each
    ''' needs its own trailing separator.
    ''' </summary>
    Dim Excel_Save_Directory1 As String
    Dim Excel_Save_Directory2 As String
    ''' <summary>
    ''' The sum of the grid's cell 4 (sent as Total_Price on the receipt). Print_Invoice subtracts
    ''' the final total from it to get the printed discount amount.
    ''' </summary>
    Public Before_Discount As String
    ''' <summary>
    ''' Prefix scopes invoice numbering: Save_Invoice takes max(I_ID) only among rows with the same
    ''' Prefix.
    ''' </summary>
    Public Prefix As String
    Public A_ID As String
    Public Col_Id As String
    ''' <summary>
    ''' When this is "Yes", the automatic CASH/VISA save is skipped so the user can enter the
    ''' discount and remark first.
    ''' </summary>
    Public Discount As String
    ''' <summary>
    ''' Holds a single USD entry, which Print_Invoice hands to ToWord to spell out the total for
    ''' Invoice_txt.
    ''' </summary>
    Private currencies As New List(Of CurrencyInfo)
    ''' <summary>
    ''' 1 stops Trigger_Discounts from recomputing T_Total from the percentage. It is set after the
    ''' percentage has been derived from a typed total, or when stored Report totals must stay as
    ''' loaded.
    ''' </summary>
    Dim DISC_Flag As Int32
    Dim Email As String
    Dim Entry_Date As String
    Dim Bulk_ID As String
    Dim SMS_BODY As String
    Dim MOF As String
    Dim Address As String
    Dim Mobile As String
    ''' <summary>
    ''' Load order matters. The client row is read first, Load_Invoice then fills the grid and sets
    ''' the total equal to the subtotal, Report mode may overwrite the totals, and only then does
    ''' Trigger_Discounts apply the discount.
    ''' </summary>
    Private Sub Frm_Operations_Close_Consignment_Order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        SwitchLanguage(Me, Frm_Main.Default_Language)
        ControlCustomizer.LayoutConfigFromMain(Me)
        ' Config flags are compared with the exact string "True". Any other value, including a
        ' missing key, takes the False branch.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Sales Before Discount Visible") = "True" Then
            L_Before_Discount.Visible = True
        Else
            L_Before_Discount.Visible = False
        End If
        ' This runs before any discount is loaded. Trigger_Discounts at the end of Load applies
        ' the same "Print Discount Default" rule again once the discount text is known.
        If System.Configuration.ConfigurationManager.AppSettings.Get("Print Default") = "True" Then
            CB_Print_Invoice.Checked = True
        Else
            If System.Configuration.ConfigurationManager.AppSettings.Get("Print Discount Default") = "True" Then
                If T_Discount.Text <> "" And T_Discount.Text <> "0" Then
                    CB_Print_Invoice.Checked = True
                Else
                    CB_Print_Invoice.Checked = False
                End If
            Else
                CB_Print_Invoice.Checked = False
            End If
        End If

        flag = 0
        DISC_Flag = 0
        con = New SqlConnection
        ' The connection string is taken from the first appSettings entry by position, not by key,
        ' so the order of keys in the config file matters.
        con.ConnectionString = System.Configuration.ConfigurationManager.AppSettings.Get(0)
        Excel_Save_Directory1 = System.Configuration.ConfigurationManager.AppSettings.Get("Excel_Save_Directory1")
        Excel_Save_Directory2 = System.Configuration.ConfigurationManager.AppSettings.Get("Excel_Save_Directory2")
        currencies.Add(New CurrencyInfo(CurrencyInfo.Currencies.USD))
        T_Discount.Focus()
        ' Only access rights 1, 2 and 4 may edit the discount or total directly. Other users must
        ' pass Check_Manager_Access, which accepts only 1 or 2.
        If Frm_Login.T_Access_Right.Text = "1" Or Frm_Login.T_Access_Right.Text = "2" Or Frm_Login.T_Access_Right.Text = "4" Then
            T_Discount.Enabled = True
            B_Calculate_Discount.Enabled = True
            T_Total.Enabled = True
        Else
            T_Discount.Enabled = False
            B_Calculate_Discount.Enabled = False
            T_Total.Enabled = False
        End If
        Skip_Close_Confirmation = 0
        ' This expects a matching client row. Each field below reads row 0 of the result, so a
        ' C_ID with no Clients row stops the load with an exception.
        sql = " select account_Balance,Room,MOF,ADDRESS,MOBILE,Email  FROM Clients where ID=@C_ID  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Balance_Before = DG_Temp.Item(0, 0).Value.ToString
        Room_ID = DG_Temp.Item(1, 0).Value.ToString
        MOF = DG_Temp.Item(2, 0).Value.ToString
        Address = DG_Temp.Item(3, 0).Value.ToString
        Mobile = DG_Temp.Item(4, 0).Value.ToString
        Email = DG_Temp.Item(5, 0).Value.ToString
        ' Load_Invoice resets T_S_Total and T_Total from the grid, so the stored Report values
        ' must be applied after it, not before.
        Load_Invoice()
        If Receiver = "Report" Then
            sql = " select subtotal,discount,total,O_Date,remarks from Consignment_Order_Main where O_ID= @O_ID  and Operation_Day=@Operation_Day and Operation_Day_Order_ID= @Operation_Day_Order_ID and Shift_ID=@Shift_ID  "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
            cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt5 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt5)
            con.Close()
            DG_Temp.DataSource = dt5
            T_S_Total.Text = DG_Temp.Item(0, 0).Value.ToString
            T_Discount.Text = DG_Temp.Item(1, 0).Value.ToString
            T_Total.Text = DG_Temp.Item(2, 0).Value.ToString
            T_Entry_Date.Text = DG_Temp.Item(3, 0).Value.ToString
            T_Remarks.Text = DG_Temp.Item(4, 0).Value.ToString.Trim
            T_S_Total.Enabled = False
            T_Discount.Enabled = False
            T_Total.Enabled = False
            T_Remarks.Enabled = False
            B_Save_Order.Text = "Reprint Order"
            ' Setting flag to 1 stops FormClosing from rewriting the stored totals; DISC_Flag = 1
            ' keeps the stored total from being recomputed from the rounded percentage.
            flag = "1"
            DISC_Flag = 1

        End If
        ' Runs once after the totals settle. In Report mode DISC_Flag is 1, so this call only
        ' updates the print checkbox and leaves the stored total alone.
        Trigger_Discounts()
        ' For CASH or VISA without a pending discount, the form saves, prints and closes during
        ' its own Load. If the discount is non-zero and no remark is present,
        ' B_Save_And_Close_Click exits early and the form stays open.
        If Receiver = "CASH" And Discount <> "Yes" Then
            Frm_Operations_Order_Payment.Receiver = "CASH"
            Call B_Save_And_Close_Click(Nothing, Nothing)
        ElseIf Receiver = "VISA" And Discount <> "Yes" Then
            Frm_Operations_Order_Payment.Receiver = "VISA"
            Call B_Save_And_Close_Click(Nothing, Nothing)
        End If
        ' The SMS and email checkboxes are only shown or hidden here; nothing else in this form
        ' reads them.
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
    ''' Fills DG2 from the order's detail lines and derives the subtotal and the before-discount
    ''' figure from them. Lines with Price '0' or a delete flag other than '0' are excluded by the
    ''' query.
    ''' </summary>
    Public Sub Load_Invoice()
        sql = " select Description as [ITEM],PRICE ,qty,Total_Price,Item_Discount,Final_Price,O_Date,ITEM_ID,TYPE,Gift_Flag,ID FROM Consignment_Order_Details where O_ID= @O_ID  and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID =@Shift_ID and Price <>'0' and delete_flag='0' order by Description asc "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text.ToString)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG2.DataSource = dt
        ' Columns 8 to 11 are hidden by position. These positions must match the cell indexes that
        ' Print_Invoice reads for barcode lookup, type and flags.
        With DG2
            .EditMode = DataGridViewEditMode.EditOnEnter
            .Name = "DG1"
            DG2.Columns(1).Width = 320
            DG2.Columns(2).Width = 130
            DG2.Columns(3).Width = 100
            DG2.Columns(4).Width = 100
            DG2.Columns(8).Visible = False
            DG2.Columns(9).Visible = False
            DG2.Columns(10).Visible = False
            DG2.Columns(11).Visible = False
        End With
        ' Clears the default selection on the first row. With no rows at all, this line throws
        ' before the totals are reset.
        DG2.Rows.Item(0).Selected = False
        DG2.Columns(0).Visible = False
        ' Both running totals start from "0" and are converted with CDbl on each pass, so the text
        ' boxes always hold the accumulated number as text.
        Before_Discount = "0"
        T_S_Total.Text = "0"
        ' The loop stops one short of DG2.Rows.Count, so the grid's last row is never summed. Any
        ' conversion failure ends the summing silently, and the totals reached so far are kept.
        Try
            Dim x As Int16 = 0
            Do
                ' Cell 6 (sent as Final_Price on the receipt) is added up. Lines of 30 and 45.5
                ' give a subtotal of 75.5.
                T_S_Total.Text = CDbl(T_S_Total.Text) + (DG2.Item(6, x).Value.ToString)
                Before_Discount = CDbl(Before_Discount) + (DG2.Item(4, x).Value.ToString)
                ' Cell 10 equal to "1" marks the row in yellow with black text. The trimmed
                ' comparison also accepts values padded with spaces.
                If DG2.Item(10, x).Value.ToString.Trim = "1" Then
                    DG2.Rows(x).DefaultCellStyle.BackColor = Color.Yellow
                    DG2.Rows(x).DefaultCellStyle.ForeColor = Color.Black
                End If
                x = x + 1
            Loop Until x = DG2.Rows.Count - 1
        Catch
        End Try


        L_Before_Discount.Text = "B4 Disc: " & Before_Discount
        ' With no discount yet, the total starts equal to the subtotal. Because T_Total changes,
        ' T_Total_TextChanged shows the remarks field.
        T_Total.Text = T_S_Total.Text
    End Sub
    ''' <summary>
    ''' Assigns an invoice number if the order has none, writes totals and taxes to
    ''' Consignment_Order_Main, then records the amount on the client's statement. It sets
    ''' Skip_Close_Confirmation so the form may close afterwards.
    ''' </summary>
    Public Sub Save_Invoice()
        sql = " select I_ID from Consignment_Order_Main  where O_ID= @O_ID and Operation_day=@Operation_Day and Operation_Day_Order_ID= @Operation_Day_Order_ID and Shift_Id=@Shift_ID  "
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
        cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text)
        cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
        cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        ' An I_ID of "0" means the order has not yet been invoiced. Any other value is reused, so
        ' saving twice keeps the same invoice number.
        T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
        If T_I_ID.Text = "0" Then
            Try
                sql = " select max(I_ID) from Consignment_Order_Main where Prefix =@Prefix "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Prefix", If(Prefix, ""))
                adp = New SqlDataAdapter(cmd)
                Dim dt2 As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt2)
                con.Close()
                DG_Temp.DataSource = dt2
                T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                ' The next number is one above the highest I_ID for this Prefix: a maximum of 57
                ' gives 58.
                T_I_ID.Text = CInt(T_I_ID.Text) + 1
            Catch
                ' If no row has this Prefix, max returns NULL. Its empty text makes CInt throw, so
                ' the first invoice for a prefix is numbered 1.
                T_I_ID.Text = ("1")
            End Try
        End If
        ' Taxes here are added on top of the discounted total. Excise is always 0.
        Total_Excise_Tax = "0"
        ' Frm_Main's rates are percentages. A total of 100 with a state rate of 11 and an
        ' additional rate of 2 gives 11, 2, and an after-tax total of 113.
        Total_State_Tax = (T_Total.Text * Frm_Main.State_Tax * 0.01)
        Total_Additional_Tax = (T_Total.Text * Frm_Main.Additional_Tax * 0.01)
        Total_After_Tax = CDbl(T_Total.Text) + CDbl(Total_State_Tax) + CDbl(Total_Excise_Tax) + CDbl(Total_Additional_Tax)
        sql = " Update Consignment_Order_Main set A_ID=@A_ID,Prefix=@Prefix,I_ID =@I_ID,Subtotal=@Subtotal,Discount=@Discount, Total =@Total,Remarks =@Remarks,Modified_By =@Modified_By,Credit_Flag='0',  State_Tax =@State_Tax, Excise_Tax =@Excise_Tax, Additional_Tax =@Additional_Tax, Total_After_Tax =@Total_After_Tax where O_ID =@O_ID and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID=@Shift_ID"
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
        ' Balance_After is only used for the inserted statement row in the non-"M" branch.
        Balance_After = CDbl(Balance_Before) + CDbl(Total_After_Tax)
        ' The "M" branch treats the invoice as already on the statement. It replaces the old
        ' credit with the new amount and shifts the client's balance by the difference, so an old
        ' 100 and a new 120 raise Account_Balance by 20.
        If Receiver = "M" Then
            sql = "Select Credit from Client_Statement where Reference='INVOICE' and C_ID=@C_ID and R_ID =@R_ID "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@R_ID", T_I_ID.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt4 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt4)
            con.Close()
            DG_Temp.DataSource = dt4
            ' Reads row 0 without a check, so this branch expects an existing INVOICE row for this
            ' client and invoice number.
            Dim Old_Amount = DG_Temp.Item(0, 0).Value.ToString

            sql = "Update Client_Statement set balance_after=balance_before +@Amount,Credit=@Credit where Reference='INVOICE' and C_ID=@C_ID and R_ID =@R_ID   "
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Amount", CDbl(Total_After_Tax))
            cmd.Parameters.AddWithValue("@Credit", Total_After_Tax)
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@R_ID", T_I_ID.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Last_Transaction_Date is passed as the current date and time converted to text with
            ' the machine's culture settings.
            sql = " Update clients set Last_Transaction_Date=@Last_Transaction_Date,Account_Balance = Account_Balance +@Amount -@Old_Amount where ID=@C_ID"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Last_Transaction_Date", CStr(Now()))
            cmd.Parameters.AddWithValue("@Amount", CDbl(Total_After_Tax))
            cmd.Parameters.AddWithValue("@Old_Amount", CDbl(Old_Amount))
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        Else
            ' Every other receiver adds a new CONSIGNMENT debit row with priority '2', carrying
            ' the balances computed above. In this branch the Clients row is not updated.
            sql = " Insert Into Client_Statement ( Entry_date,Debit,Credit,balance_before,balance_after,Reference,C_ID,R_ID,Priority) values (@Entry_Date,@Debit,'0',@Balance_Before,@Balance_After,'CONSIGNMENT',@C_ID,@R_ID,'2')"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Entry_Date", T_Entry_Date.Text)
            cmd.Parameters.AddWithValue("@Debit", Total_After_Tax)
            cmd.Parameters.AddWithValue("@Balance_Before", Balance_Before)
            cmd.Parameters.AddWithValue("@Balance_After", Balance_After)
            cmd.Parameters.AddWithValue("@C_ID", If(C_ID, ""))
            cmd.Parameters.AddWithValue("@R_ID", T_I_ID.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
        End If
        ' Without this, FormClosing would refuse every close after a save that came through
        ' B_Save_Click.
        Skip_Close_Confirmation = 1
    End Sub
    ''' <summary>
    ''' Rebuilds the single-receipt staging tables from the form's current values and the grid, then
    ''' opens the A4 print form if CB_Print_Invoice is checked.
    ''' </summary>
    Public Sub Print_Invoice()
        ' Both staging tables are emptied first, so they only ever hold the receipt being printed
        ' now.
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
        ' Unlike Save_Invoice, state tax is treated as already included in the total. A total of
        ' 111 at 11% gives 111 − 111/1.11 = 11.
        Total_State_Tax = (T_Total.Text - (T_Total.Text / (1 + (0.01 * Frm_Main.State_Tax))))
        Total_Additional_Tax = (T_Total.Text * Frm_Main.Additional_Tax * 0.01)
        ' The printed after-tax total is the discounted total itself, with no tax added on top.
        Total_After_Tax = T_Total.Text
        Dim Tax As String = CDbl(Total_State_Tax) + CDbl(Total_Additional_Tax) + CDbl(Total_Excise_Tax)
        Dim vat_in_USD As String
        Dim vat_in_LBP As String
        ' CInt rounds, so a total such as 0.4 becomes 0 and both currency amounts print as "0".
        If CInt(Total_After_Tax) < 1 Then
            vat_in_USD = "0"
            vat_in_LBP = "0"
        ElseIf System.Configuration.ConfigurationManager.AppSettings.Get("Currency Control") = "Multiply" Then
            ' Under Multiply the main currency is LBP: total 100 at rate 4 gives 25 and 100.
            vat_in_USD = Total_After_Tax / Frm_Main.LBP_RATE_SELL
            vat_in_LBP = Total_After_Tax
        Else
            ' Otherwise the main currency is USD: total 100 at rate 4 gives 100 and 400.
            vat_in_USD = Total_After_Tax
            vat_in_LBP = Total_After_Tax * Frm_Main.LBP_RATE_SELL
        End If
        Dim CONVO As String
        Try
            ' Spells out the total in English using the single USD entry. A failed conversion
            ' leaves the text empty instead of stopping the print.
            Dim ToWordConverter As New ToWord(Convert.ToDecimal(Total_After_Tax), currencies.Item(0))
            CONVO = ToWordConverter.ConvertToEnglish
        Catch
            CONVO = String.Empty
        End Try
        ' The printed discount amount is rounded to a whole number. A before-discount figure of
        ' 250 with a total of 212.6 gives 37.4, which rounds to 37.
        Dim DISC_AMOUNT As String = Math.Round(Before_Discount - Total_After_Tax)
        ' With no client, an empty C_ID or "0", the Client column is written as an empty literal.
        ' Otherwise the client name parameter is used.
        If C_ID = "" Or C_ID = "0" Then

            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd,Total_LBP,Invoice_txt,MOF,Address,Phone,Before_Discount,Discount_Amount) values  (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,'',@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD,@Total_LBP,@Invoice_txt,@MOF,@Address,@Phone,@Before_Discount,@Discount_Amount)"
        Else
            sql = "Insert into Z_Receipt (O_ID,O_Date,Subtotal,Discount,Total,I_ID,Client,State_Tax,Excise_Tax,Additional_Tax,Total_After_Tax,Total_Tax,Total_USd,Total_LBP,Invoice_txt,MOF,Address,Phone,Before_Discount,Discount_Amount) values  (@O_ID,@O_Date,@Subtotal,@Discount,@Total,@I_ID,@Client,@State_Tax,@Excise_Tax,@Additional_Tax,@Total_After_Tax,@Total_Tax,@Total_USD,@Total_LBP,@Invoice_txt,@MOF,@Address,@Phone,@Before_Discount,@Discount_Amount)"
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
        cmd.Parameters.AddWithValue("@Total_Tax", Tax)
        cmd.Parameters.AddWithValue("@Total_USD", vat_in_USD)
        cmd.Parameters.AddWithValue("@Total_LBP", vat_in_LBP)
        cmd.Parameters.AddWithValue("@Invoice_txt", If(CONVO, ""))
        cmd.Parameters.AddWithValue("@MOF", MOF)
        cmd.Parameters.AddWithValue("@Address", Address)
        cmd.Parameters.AddWithValue("@Phone", Mobile)
        cmd.Parameters.AddWithValue("@Before_Discount", Before_Discount)
        cmd.Parameters.AddWithValue("@Discount_Amount", DISC_AMOUNT)
        con.Open()
        cmd.ExecuteNonQuery()
        con.Close()
        ' Copies each grid line into Z_Receipt_Details using the same stopping rule as
        ' Load_Invoice, so the last grid row is skipped here as well.
        Dim y As Int16 = 0
        Try
            Do
                ' Trailing ".00" (".000" on the three-decimal price) is dropped for the receipt, so "12.00" prints as "12".
                Dim price As String = (DG2.Item(2, y).Value.ToString).Replace(".000", "")
                Dim item_DISC As String = (DG2.Item(4, y).Value.ToString).Replace(".00", "")
                Dim T_Price As String = (DG2.Item(6, y).Value.ToString).Replace(".00", "")
                Dim ITEM_ID As String
                ' SERVICE lines have no stock item, so the text "SERVICE" goes into the barcode
                ' column. Stock items get their barcode looked up through the id held in cell 8.
                If DG2.Item(9, y).Value.ToString = "SERVICE" Then
                    ITEM_ID = "SERVICE"
                Else
                    sql = "Select Barcode from stock where id=@ID"
                    cmd = New SqlCommand(sql, con)
                    cmd.Parameters.AddWithValue("@ID", DG2.Item(8, y).Value.ToString)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt12 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt12)
                    con.Close()
                    DG_Temp.DataSource = dt12
                    ' A stock id with no matching row prints with an empty barcode instead of
                    ' failing.
                    If dt12.Rows.Count = 0 Then
                        ITEM_ID = ""
                    Else
                        ITEM_ID = DG_Temp.Item(0, 0).Value.ToString
                    End If
                End If


                sql = "insert into Z_Receipt_Details (Description,Price,Qty,Total_Price,Item_Discount,Final_Price,Barcode) values (@Description,@Price,@Qty,@Total_Price,@Item_Discount,@Final_Price,@Barcode)"

                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@Description", DG2.Item(1, y).Value.ToString)
                cmd.Parameters.AddWithValue("@Price", price)
                cmd.Parameters.AddWithValue("@Qty", DG2.Item(3, y).Value.ToString)
                ' Cell 4 (the before-discount line amount) goes into the receipt's Total_Price
                ' column, and cell 6 into Final_Price.
                cmd.Parameters.AddWithValue("@Total_Price", item_DISC)
                cmd.Parameters.AddWithValue("@Item_Discount", DG2.Item(5, y).Value.ToString)
                cmd.Parameters.AddWithValue("@Final_Price", T_Price)
                cmd.Parameters.AddWithValue("@Barcode", ITEM_ID)
                con.Open()
                cmd.ExecuteNonQuery()
                con.Close()
                y = y + 1
            Loop Until y = DG2.Rows.Count - 1
        Catch
            ' A failure before the stopping row closes the connection, shows a message and skips
            ' the print form. A failure at or past it, as with a grid of one row, lets printing go
            ' ahead.
            If y < DG2.Rows.Count - 1 Then
                con.Close()
                MsgBox("The invoice lines could not be copied")
                Exit Sub
            End If
        End Try

        If CB_Print_Invoice.Checked = True Then
            Frm_Print_Consignment_A4.Show()
        End If
    End Sub
    ''' <summary>
    ''' Allows digits, backspace (8) and one decimal point, and rejects any key that would make the
    ''' text exceed 100. It checks the text with the key appended at the end, so with "10" in the
    ''' box, typing "5" gives 105 and is refused.
    ''' </summary>
    Private Sub T_Discount_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Discount.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Discount.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
            ' The decimal-point rejection above can be undone here. A second dot is still refused,
            ' because text such as "12.." fails IsNumeric.
            Dim Temp_Value As String = T_Discount.Text + e.KeyChar.ToString
            If Asc(e.KeyChar) = 8 Then
                e.Handled = False
            ElseIf IsNumeric(Temp_Value) AndAlso CDbl(Temp_Value) <= 100 Then
                e.Handled = False
            Else
                e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub
    ''' <summary>
    ''' Every edit to the discount, including those made in code, re-runs the total calculation.
    ''' </summary>
    Private Sub T_Discount_TextChanged(sender As Object, e As EventArgs) Handles T_Discount.TextChanged
        Trigger_Discounts()
    End Sub

    ''' <summary>
    ''' Derives T_Total from the subtotal and the discount percentage, unless DISC_Flag is 1. It
    ''' also updates the print checkbox when only discounted invoices print by default. Errors from
    ''' non-numeric text are swallowed, and the previous total is kept.
    ''' </summary>
    Sub Trigger_Discounts()
        Try
            If DISC_Flag = 0 Then
                ' An empty discount resets the total and writes "0" back, which re-enters this
                ' method through TextChanged. The remarks are hidden last, after
                ' T_Total_TextChanged has shown them.
                If T_Discount.Text = "" Then
                    T_Total.Text = T_S_Total.Text
                    T_Discount.Text = "0"
                    T_Remarks.Clear()
                    L_Remarks.Visible = False
                    T_Remarks.Visible = False
                Else
                    ' The percentage is applied to the subtotal: a subtotal of 200 at 15 gives 200
                    ' − 15·200/100 = 170.
                    T_Total.Text = CDbl(T_S_Total.Text) - CDbl(T_Discount.Text) * CDbl(T_S_Total.Text) / 100
                    ' Rounded to two places, so 33.33 at 10% (29.997) shows as 30.
                    T_Total.Text = Math.Round(CDbl(T_Total.Text), 2)
                End If
            End If
            ' Only applies when "Print Default" is exactly "False". Then any non-zero discount
            ' turns printing on, and a zero discount turns it off.
            If System.Configuration.ConfigurationManager.AppSettings.Get("Print Discount Default") = "True" And System.Configuration.ConfigurationManager.AppSettings.Get("Print Default") = "False" Then
                If T_Discount.Text <> "" And T_Discount.Text <> "0" Then
                    CB_Print_Invoice.Checked = True
                Else
                    CB_Print_Invoice.Checked = False
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The order number and subtotal cannot be typed into; they only change from code.
    ''' </summary>
    Private Sub T_Table_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_O_ID.KeyPress
        e.Handled = True
    End Sub
    Private Sub T_S_Total_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_S_Total.KeyPress
        e.Handled = True
    End Sub
    ''' <summary>
    ''' Only digits, backspace and a single decimal point can be typed into the total. There is no
    ''' upper limit; B_Calculate_Discount_Click catches totals that would mean a discount above
    ''' 100%.
    ''' </summary>
    Private Sub T_Total_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Total.KeyPress
        If Char.IsNumber(e.KeyChar) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
            If e.KeyChar = "." Then
                If T_Total.Text.IndexOf(".") > -1 Then e.Handled = True
            End If
        Else
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Blocks the apostrophe (code 39) in remarks; every other key passes through.
    ''' </summary>
    Private Sub T_Remarks_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Remarks.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
    End Sub

    ''' <summary>
    ''' Has no Handles clause and is called from Load for the automatic CASH/VISA path. It derives
    ''' the percentage from a typed total, enforces a remark for non-zero discounts, saves unless in
    ''' Report mode, prints and closes.
    ''' </summary>
    Private Sub B_Save_And_Close_Click(sender As Object, e As EventArgs)
        ' A total that differs from the subtotal is turned back into a percentage before the
        ' discount checks, so a typed total counts as a discount that needs a remark.
        If T_S_Total.Text <> T_Total.Text Then
            B_Calculate_Discount_Click(Nothing, Nothing)
        End If
        If T_Discount.Text = "" Then
            T_Discount.Text = "0"
        End If
        ' Any non-zero discount requires a remark. Leaving here keeps the form open, since
        ' Skip_Close_Confirmation has not been set yet.
        If T_Discount.Text <> "0" And T_Remarks.Text = "" Then
            MsgBox("Remark Is Mandatory")
            Exit Sub
        End If
        If Receiver <> "Report" Then
            Save_Invoice()
        End If

        ' Set before printing, so the close below goes through even in Report mode, where
        ' Save_Invoice is not called.
        Skip_Close_Confirmation = 1
        Print_Invoice()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Saves without printing. Because flag stays 0, FormClosing afterwards writes I_ID, totals and
    ''' remarks back once more.
    ''' </summary>
    Private Sub B_Save_Click(sender As Object, e As EventArgs)
        If T_Discount.Text = "" Then
            T_Discount.Text = "0"
        End If
        If T_Discount.Text <> "0" And T_Remarks.Text = "" Then
            MsgBox("Remark Is Mandatory")
            Exit Sub
        End If
        ' Save_Invoice sets Skip_Close_Confirmation, so the close that follows is allowed.
        Save_Invoice()
        Me.Close()
    End Sub
    ''' <summary>
    ''' Handles B_Save_Order. After a confirmation prompt and the same discount and remark checks,
    ''' it saves and marks the order paid and on credit, moves it to Frm_Main's current day, order
    ''' and shift, then prints. In Report mode, where the caption reads "Reprint Order", it only
    ''' prints.
    ''' </summary>
    Private Sub B_Credit_Invoice_Click(sender As Object, e As EventArgs) Handles B_Save_Order.Click
        ' Any answer other than Yes leaves the order untouched and the form open.
        Dim Response = LocalizedMsgBox("Are you sure you want to Save the Order ?", vbYesNo + vbQuestion + vbDefaultButton2, "Confirm  !")
        If Response <> vbYes Then Exit Sub
        If T_S_Total.Text <> T_Total.Text Then
            B_Calculate_Discount_Click(Nothing, Nothing)
        End If
        If T_Discount.Text = "" Then

            T_Discount.Text = "0"

        End If
        If T_Discount.Text <> "0" And T_Remarks.Text = "" Then
            MsgBox("Remark Is Mandatory")
            Exit Sub
        End If
        ' Save_Invoice must run first: it matches rows on the form's old day, order and shift,
        ' which the updates below replace.
        If Receiver <> "Report" Then
            Save_Invoice()
            ' Matches on O_ID and O_Date and only while Payment_Flag is '0', so running it again
            ' on a paid order changes nothing.
            sql = " update Consignment_Order_Main set  Payment_Flag ='1',Credit_Flag='1', operation_Day=@New_Operation_Day, operation_Day_order_ID=@New_Operation_Day_Order_ID, Shift_ID=@New_Shift_ID where O_ID =@O_ID and O_Date=@O_Date and Payment_Flag='0'"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@New_Operation_Day", Frm_Main.T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@New_Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@New_Shift_ID", Frm_Main.T_Shift_ID.Text)
            cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
            cmd.Parameters.AddWithValue("@O_Date", T_Entry_Date.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Detail lines are moved to the new day and shift by O_ID and O_Date.
            sql = " update Consignment_Order_Details set  operation_Day=@New_Operation_Day, operation_Day_order_ID=@New_Operation_Day_Order_ID, Shift_ID=@New_Shift_ID where O_ID =@O_ID and O_Date=@O_Date"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@New_Operation_Day", Frm_Main.T_Operation_Day.Text)
            cmd.Parameters.AddWithValue("@New_Operation_Day_Order_ID", Frm_Main.T_Operation_Day_Order_ID.Text)
            cmd.Parameters.AddWithValue("@New_Shift_ID", Frm_Main.T_Shift_ID.Text)
            cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
            cmd.Parameters.AddWithValue("@O_Date", T_Entry_Date.Text)
            con.Open()
            cmd.ExecuteNonQuery()
            con.Close()
            ' Needed so that FormClosing does not run its update, which matches on the day, order
            ' and shift the rows no longer carry.
            flag = 1
        Else
            ' In Report mode nothing is saved. This flag alone lets the form close after the
            ' reprint.
            Skip_Close_Confirmation = 1
        End If
        Print_Invoice()

        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes a one-row Excel export, with headings in row 1 and this invoice's date, number,
    ''' client, room and total in row 2. It saves the same sheet to both configured folders under a
    ''' timestamp name, then closes Excel and releases its COM objects.
    ''' </summary>
    Public Sub Insert_Into_Excel()
        Dim oExcel As Excel.Application
        Dim oBook As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        Dim oMissing As Object = System.Reflection.Missing.Value
        Dim dcTime As String
        Dim dcTime_2 As String
        oExcel = New Excel.Application
        oBook = oExcel.Workbooks.Add(oMissing)
        ' Takes the sheet by the name "sheet1" from a new workbook. This depends on the default
        ' sheet name Excel gives new workbooks.
        oSheet = oBook.Sheets("sheet1")
        oSheet.Cells(1, 1) = "Entry Date"
        oSheet.Cells(1, 2) = "Invoice Number"
        oSheet.Cells(1, 3) = "Client ID"
        oSheet.Cells(1, 4) = "Client Name"
        oSheet.Cells(1, 5) = "Room ID"
        oSheet.Cells(1, 6) = "Amount"

        oSheet.Cells(2, 1) = T_Entry_Date.Text
        oSheet.Cells(2, 2) = T_I_ID.Text
        oSheet.Cells(2, 3) = C_ID
        oSheet.Cells(2, 4) = Client
        oSheet.Cells(2, 5) = Client_Room
        oSheet.Cells(2, 6) = T_Total.Text

        dcTime = Now()
        ' The file name is the current day, month, year and time to the second, using the 12-hour
        ' "hh" format.
        dcTime_2 = Now.ToString("ddMMyyyyhhmmss")
        ' The second SaveAs writes the same content under the same name to the second folder.
        oSheet.SaveAs(Excel_Save_Directory1 & dcTime_2 & ".xlsx", Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)
        oSheet.SaveAs(Excel_Save_Directory2 & dcTime_2 & ".xlsx", Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value, Missing.Value)
        oBook.Close()
        oExcel.Quit()
        ' Each COM object is released explicitly after Quit, so the Excel process is not kept
        ' alive by leftover references.
        releaseObject(oExcel)
        releaseObject(oBook)
        releaseObject(oSheet)

    End Sub

    ''' <summary>
    ''' Releases one COM reference and forces a garbage collection in every case, including when the
    ''' release throws.
    ''' </summary>
    Private Sub releaseObject(ByVal obj As Object)
        Try
            System.Runtime.InteropServices.Marshal.ReleaseComObject(obj)
            obj = Nothing
        Catch ex As Exception
            obj = Nothing

        Finally
            GC.Collect()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a typed total back into a discount percentage and locks the percentage field. A result
    ''' above 100 resets the discount to 0 and re-enables the field.
    ''' </summary>
    Private Sub B_Calculate_Discount_Click(sender As Object, e As EventArgs) Handles B_Calculate_Discount.Click
        ' Set first, so that writing T_Discount below does not make Trigger_Discounts overwrite
        ' the total the user typed.
        DISC_Flag = 1
        T_Discount.Enabled = False
        ' Percentage = difference ÷ 1% of the subtotal. A subtotal of 200 with a total of 170
        ' gives 30 ÷ 2 = 15.
        T_Discount.Text = ((T_S_Total.Text - T_Total.Text) / (T_S_Total.Text * 0.01))
        T_Discount.Text = Math.Round(CDbl(T_Discount.Text), 2)
        ' A total below zero gives more than 100: a subtotal of 100 with a total of −20 gives 120.
        ' Clearing DISC_Flag before writing "0" makes Trigger_Discounts set the total back to the
        ' subtotal.
        If (T_Discount.Text > 100) Then
            DISC_Flag = 0
            T_Discount.Text = "0"
            T_Discount.Enabled = True

        End If
    End Sub

    ''' <summary>
    ''' Any change to the total, whether typed or computed, shows the remarks field so the required
    ''' remark can be entered.
    ''' </summary>
    Private Sub T_Total_TextChanged(sender As Object, e As EventArgs) Handles T_Total.TextChanged
        L_Remarks.Visible = True
        T_Remarks.Visible = True
    End Sub

    ''' <summary>
    ''' Shows an empty access-card box with focus while the checkbox is ticked, and hides it when
    ''' the box is unticked.
    ''' </summary>
    Private Sub CB_Manager_Clearance_CheckedChanged(sender As Object, e As EventArgs) Handles CB_Manager_Clearance.CheckedChanged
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
    ''' Apostrophes are blocked as in remarks. Enter (13) submits the code to Check_Manager_Access.
    ''' </summary>
    Private Sub T_Access_Card_KeyPress(sender As Object, e As KeyPressEventArgs) Handles T_Access_Card.KeyPress
        If Asc(e.KeyChar) = 39 Then
            e.Handled = True
        Else
            e.Handled = False
        End If
        If Asc(e.KeyChar) = 13 Then
            Check_Manager_Access()
        End If
    End Sub
    ''' <summary>
    ''' Looks up the typed code in users. Exactly one match with access right 1 or 2 unlocks the
    ''' discount controls and writes that user's name, in upper case, into the remarks.
    ''' </summary>
    Public Sub Check_Manager_Access()
        ' The count must be exactly 1. Both no match and duplicate codes take the "Invalid Access
        ' Code" branch.
        sql = " select count(User_Name) from users where Code =@Code"
        cmd = New SqlCommand(sql, con)
        cmd.Parameters.AddWithValue("@Code", T_Access_Card.Text)
        adp = New SqlDataAdapter(cmd)
        Dim dt As New DataTable
        con.Open()
        adp.SelectCommand.ExecuteNonQuery()
        adp.Fill(dt)
        con.Close()
        DG_Temp.DataSource = dt
        Dim Check_Max As Integer = DG_Temp.Item(0, 0).Value
        If Check_Max = 1 Then
            sql = " select Access_Right,User_Name from users where Code =@Code"
            cmd = New SqlCommand(sql, con)
            cmd.Parameters.AddWithValue("@Code", T_Access_Card.Text)
            adp = New SqlDataAdapter(cmd)
            Dim dt2 As New DataTable
            con.Open()
            adp.SelectCommand.ExecuteNonQuery()
            adp.Fill(dt2)
            con.Close()
            DG_Temp.DataSource = dt2
            Dim Check_Max2 As Integer = DG_Temp.Item(0, 0).Value
            ' Rights 1 and 2 unlock the controls; right 0 gets a refusal message. Any other right
            ' does nothing, leaving the code in the box and the controls locked.
            If Check_Max2 = 2 Or Check_Max2 = "1" Then

                L_Access_Card.Visible = False
                T_Access_Card.Visible = False
                CB_Manager_Clearance.Checked = False
                T_Discount.Enabled = True
                B_Calculate_Discount.Enabled = True
                T_Total.Enabled = True
                ' The approving user's name fills the remark, which satisfies the remark rule for
                ' a non-zero discount.
                T_Remarks.Text = (DG_Temp.Item(1, 0).Value.ToString).ToUpper
            ElseIf Check_Max2 = 0 Then
                MsgBox("Access is allowed for managers only")
                T_Access_Card.Clear()
            End If

        Else
            MsgBox("Invalid Access Code")
            T_Access_Card.Clear()
        End If
    End Sub

    ''' <summary>
    ''' Blocks closing until a save path has run. While flag is still 0, it writes I_ID, subtotal,
    ''' discount, total and remarks once, then sets flag so later close events skip the write.
    ''' </summary>
    Private Sub Frm_Operations_Close_Consignment_Order_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' e.Cancel keeps the form open, so the user must save, or reprint in Report mode, before
        ' leaving.
        If Skip_Close_Confirmation <> 1 Then
            MsgBox("You Need to save the Invoice before you close this page")
            e.Cancel = True
        Else
            ' Report mode and B_Credit_Invoice_Click set flag to 1, so only the paths through
            ' Save_Invoice reach this write-back.
            If flag = 0 Then
                If T_Discount.Text = "" Then
                    T_Discount.Text = "0"
                End If
                sql = " select I_ID from Consignment_Order_Main  where O_ID= @O_ID and Operation_Day=@Operation_Day and Operation_Day_Order_ID= @Operation_Day_Order_ID  and Shift_ID =@Shift_ID "
                cmd = New SqlCommand(sql, con)
                cmd.Parameters.AddWithValue("@O_ID", T_O_ID.Text)
                cmd.Parameters.AddWithValue("@Operation_Day", T_Operation_Day.Text.ToString)
                cmd.Parameters.AddWithValue("@Operation_Day_Order_ID", T_Operation_Day_Order_ID.Text)
                cmd.Parameters.AddWithValue("@Shift_ID", T_Shift_ID.Text)
                adp = New SqlDataAdapter(cmd)
                Dim dt As New DataTable
                con.Open()
                adp.SelectCommand.ExecuteNonQuery()
                adp.Fill(dt)
                con.Close()
                DG_Temp.DataSource = dt
                T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                ' Here a missing invoice number is numbered from max(I_ID) over all prefixes, and
                ' there is no fallback if the table holds no numbers at all.
                If T_I_ID.Text = "0" Then
                    sql = " select max(I_ID) from Consignment_Order_Main "
                    cmd = New SqlCommand(sql, con)
                    adp = New SqlDataAdapter(cmd)
                    Dim dt2 As New DataTable
                    con.Open()
                    adp.SelectCommand.ExecuteNonQuery()
                    adp.Fill(dt2)
                    con.Close()
                    DG_Temp.DataSource = dt2
                    T_I_ID.Text = DG_Temp.Item(0, 0).Value.ToString
                    T_I_ID.Text = CInt(T_I_ID.Text) + 1
                End If
                ' Matches on the form's day, order and shift. It writes only the invoice number,
                ' totals and remarks, not taxes or client balances.
                sql = " update Consignment_Order_Main set I_ID =@I_ID,subtotal=@Subtotal,discount=@Discount, total =@Total,remarks =@Remarks where O_ID =@O_ID  and Operation_Day=@Operation_Day and operation_day_order_id=@Operation_Day_Order_ID and Shift_ID=@Shift_ID"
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
                ' Prevents the write from repeating if another close event follows.
                flag = 1
            End If
        End If
    End Sub
End Class
